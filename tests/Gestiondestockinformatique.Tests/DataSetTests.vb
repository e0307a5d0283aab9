''' <summary>
''' The typed DataSets without a database: DataSet2 holding both of its tables, and the rules of
''' each typed table (required columns, key, FindBy, typed getters on DBNull).
''' </summary>
Public Class DataSetTests

    ''' <summary>
    ''' One row in each of DataSet2's tables, keyed 1 and 10, so the two round-trip tests can find
    ''' them again with FindBynum_bande(1) and FindBynum_serie(10).
    ''' </summary>
    Private Shared Function BothTables() As DataSet2
        Dim data As New DataSet2()
        data.bande_commande.Addbande_commandeRow(1, 3, 7, 2, "Souris", 10, 101, New Date(2026, 1, 5))
        data.matérial.AddmatérialRow(10, 101, "HP", "Souris", "consomable", 2, "M100")
        Return data
    End Function

    <Fact>
    Public Sub DataSet2CarriesBothTablesThroughXml()
        Dim xml As New StringWriter()
        ' The XML carries the schema as well as the rows, and the test then reads date_bon back as
        ' a Date equal to the one written, not as text.
        BothTables().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim copy As New DataSet2()
        copy.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal(New Date(2026, 1, 5), copy.bande_commande.FindBynum_bande(1).date_bon)
        Assert.Equal("M100", copy.matérial.FindBynum_serie(10).modele)
    End Sub

    <Fact>
    Public Sub DataSet2KeepsBothTypedTablesWhenSerialized()
        Dim stream As New MemoryStream()
        ' CType to DataSet2 and the typed properties on the copy work only if deserialization
        ' rebuilds a DataSet2 with its typed tables, not a plain DataSet.
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        formatter.Serialize(stream, BothTables())
        stream.Position = 0
        Dim copy = CType(formatter.Deserialize(stream), DataSet2)
        Assert.Equal("Souris", copy.bande_commande.FindBynum_bande(1).matériel_commandé)
        Assert.Equal("HP", copy.matérial.FindBynum_serie(10).marque)
    End Sub

    <Fact>
    Public Sub PersonnelKeepsItsRules()
        Dim table = New DataSet1().personnel
        Dim sara = table.AddpersonnelRow(1, "Alami", "Sara", 600000001, 12, 3, "sara@example.org", 4)
        Assert.Same(sara, table.FindByppr(1))
        ' A second row with ppr 1 breaks the key that FindByppr searches, so Add throws
        ' ConstraintException rather than keeping both rows.
        Assert.Throws(Of ConstraintException)(Sub() table.AddpersonnelRow(1, "Bennani", "Omar", 600000002, 13, 4, "omar@example.org", 4))
        Dim unnamed = table.NewpersonnelRow()
        unnamed.ppr = 2
        ' A row with only ppr set leaves the other columns DBNull, and at least one of them is
        ' required, so adding it throws NoNullAllowedException.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddpersonnelRow(unnamed))
    End Sub

    <Fact>
    Public Sub MatérialKeepsItsRules()
        Dim table = New DataSet2().matérial
        Dim souris = table.AddmatérialRow(10, 101, "HP", "Souris", "consomable", 2, "M100")
        Assert.Same(souris, table.FindBynum_serie(10))
        Assert.Throws(Of ConstraintException)(Sub() table.AddmatérialRow(10, 102, "Dell", "Écran", "non consomable", 2, "P24"))
        Dim unbranded = table.NewmatérialRow()
        unbranded.num_serie = 11
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddmatérialRow(unbranded))
        souris.Setnum_depotNull()
        Assert.True(souris.Isnum_depotNull())
        ' After Setnum_depotNull, Isnum_depotNull reports true and the typed getter throws
        ' StrongTypingException instead of giving a default value.
        Assert.Throws(Of StrongTypingException)(Function() souris.num_depot)
    End Sub

    <Fact>
    Public Sub BandeCommandeKeepsItsRules()
        Dim table = New DataSet2().bande_commande
        Dim voucher = table.Addbande_commandeRow(1, 3, 7, 2, "Souris", 10, 101, New Date(2026, 1, 5))
        Assert.Same(voucher, table.FindBynum_bande(1))
        Assert.Throws(Of ConstraintException)(Sub() table.Addbande_commandeRow(1, 4, 8, 2, "Écran", 11, 102, New Date(2026, 1, 6)))
        Dim undated = table.Newbande_commandeRow()
        undated.num_bande = 2
        Assert.Throws(Of NoNullAllowedException)(Sub() table.Addbande_commandeRow(undated))
        voucher.Setnum_dépotNull()
        Assert.Throws(Of StrongTypingException)(Function() voucher.num_dépot)
    End Sub

    <Fact>
    Public Sub BonDépotKeepsItsRules()
        Dim table = New DataSet3().bon_dépot
        ' Here date_bon is given as text, where BothTables gives bande_commande's date_bon a Date.
        Dim bon = table.Addbon_dépotRow(1, 3, 7, 10, 101, "2026-01-05", 20, 5, 15)
        ' bon_dépot is keyed by num_bande, like bande_commande, so FindBynum_bande finds the row
        ' and a second 1 throws.
        Assert.Same(bon, table.FindBynum_bande(1))
        Assert.Throws(Of ConstraintException)(Sub() table.Addbon_dépotRow(1, 4, 8, 11, 102, "2026-01-06", 30, 6, 24))
        Dim empty = table.Newbon_dépotRow()
        empty.num_bande = 2
        Assert.Throws(Of NoNullAllowedException)(Sub() table.Addbon_dépotRow(empty))
        bon.Setdate_bonNull()
        Assert.Throws(Of StrongTypingException)(Function() bon.date_bon)
    End Sub

End Class
