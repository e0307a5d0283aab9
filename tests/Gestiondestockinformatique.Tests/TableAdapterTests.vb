''' <summary>
''' The table adapters of personnel, matérial and bande_commande on gestion_stock, through the
''' SQL Server stand-in and the program's connection setting.
''' </summary>
<Collection("gestion_stock")>
Public Class TableAdapterTests

    <Fact>
    Public Sub PersonnelAdapterRoundTrip()
        ' Each test first empties its table through StandInDatabase.Run, so row counts and
        ' Single() calls start from an empty table.
        StandInDatabase.Run("DELETE FROM personnel")
        Dim adapter As New DataSet1TableAdapters.personnelTableAdapter()
        Assert.Equal(1, adapter.Insert(1, "Alami", "Sara", 600000001, 12, 3, "sara@example.org", 4))
        Assert.Equal("Sara", adapter.GetData().FindByppr(1).prenom_personnel)
        ' This overload takes eight new values, then eight originals, and moves the key from 1 to
        ' 2; it affects one row only because every original matches the inserted row.
        Assert.Equal(1, adapter.Update(2, "Alami", "Sara", 600000001, 14, 3, "sara@example.org", 4, 1, "Alami", "Sara", 600000001, 12, 3, "sara@example.org", 4))
        ' This overload omits the new key, so the row keeps ppr 2. Its originals must match the
        ' row as stored after the previous update (14, not 12).
        Assert.Equal(1, adapter.Update("Alami", "Sara", 600000009, 14, 3, "s.alami@example.org", 4, 2, "Alami", "Sara", 600000001, 14, 3, "sara@example.org", 4))
        Dim table As New DataSet1.personnelDataTable()
        adapter.Fill(table)
        Assert.Equal("s.alami@example.org", table.Single().email)
        Assert.Equal(2, table.Single().ppr)
        ' Delete matches on all eight stored values, so it must pass the updated phone and email.
        Assert.Equal(1, adapter.Delete(2, "Alami", "Sara", 600000009, 14, 3, "s.alami@example.org", 4))
        Assert.Empty(adapter.GetData())
    End Sub

    <Fact>
    Public Sub MatérialAdapterRoundTrip()
        StandInDatabase.Run("DELETE FROM matérial")
        Dim adapter As New DataSet2TableAdapters.matérialTableAdapter()
        Dim data As New DataSet2()
        ' Rows added to the DataSet are in the Added state, so Update(data) inserts both and
        ' reports 2.
        data.matérial.AddmatérialRow(10, 101, "HP", "Souris", "consomable", 2, "M100")
        Dim screen = data.matérial.AddmatérialRow(11, 102, "Dell", "Écran", "non consomable", 2, "P24")
        ' Clearing num_depot and modele checks that NULL survives the insert and the reload.
        screen.Setnum_depotNull()
        screen.SetmodeleNull()
        Assert.Equal(2, adapter.Update(data))
        Dim table As New DataSet2.matérialDataTable()
        adapter.Fill(table)
        Assert.True(table.FindBynum_serie(11).Isnum_depotNull())
        Assert.True(table.FindBynum_serie(11).IsmodeleNull())
        table.FindBynum_serie(10).marque = "Logitech"
        ' Updating a single row sends only that modified row.
        Assert.Equal(1, adapter.Update(table.FindBynum_serie(10)))
        table.FindBynum_serie(11).Delete()
        ' Selecting by DataViewRowState.Deleted returns the deleted row, and Update on that array
        ' issues one DELETE.
        Assert.Equal(1, adapter.Update(table.Select("", "", DataViewRowState.Deleted)))
        Assert.Equal("Logitech", adapter.GetData().Single().marque)
    End Sub

    <Fact>
    Public Sub BandeCommandeAdapterRoundTrip()
        StandInDatabase.Run("DELETE FROM bande_commande")
        Dim adapter As New DataSet2TableAdapters.bande_commandeTableAdapter()
        Assert.Equal(1, adapter.Insert(1, 3, 7, 2, "Souris", 10, 101, New Date(2026, 1, 5)))
        Dim table As New DataSet2.bande_commandeDataTable()
        adapter.Fill(table)
        Assert.Equal(New Date(2026, 1, 5), table.FindBynum_bande(1).date_bon)
        table.FindBynum_bande(1).qte_commande = 5
        ' Only qte_commande changed, from 3 to 5, so one row is updated.
        Assert.Equal(1, adapter.Update(table))
        ' The originals must carry the updated quantity 5; with 3 no row would match.
        Assert.Equal(1, adapter.Delete(1, 5, 7, 2, "Souris", 10, 101, New Date(2026, 1, 5)))
        Assert.Empty(adapter.GetData())
    End Sub

    <Fact>
    Public Sub StaleOriginalsChangeNothing()
        StandInDatabase.Run("DELETE FROM matérial")
        Dim adapter As New DataSet2TableAdapters.matérialTableAdapter()
        adapter.Insert(10, 101, "HP", "Souris", "consomable", 2, "M100")
        ' This snapshot keeps marque HP as its original value before the direct update changes it.
        Dim stale = adapter.GetData()
        Assert.Equal(1, adapter.Update(101, "Logitech", "Souris", "consomable", 2, "M100", 10, 101, "HP", "Souris", "consomable", 2, "M100"))
        stale.FindBynum_serie(10).marque = "Dell"
        ' The stale original HP no longer matches Logitech, so no row is affected and the adapter
        ' raises DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(stale))
        ' A direct Delete with stale originals returns 0 instead of throwing.
        Assert.Equal(0, adapter.Delete(10, 101, "HP", "Souris", "consomable", 2, "M100"))
        Assert.Equal("Logitech", adapter.GetData().Single().marque)
    End Sub

    <Fact>
    Public Sub NullColumnsFollowTheirRules()
        StandInDatabase.Run("DELETE FROM bande_commande")
        Dim adapter As New DataSet2TableAdapters.bande_commandeTableAdapter()
        ' Nothing in the fifth argument raises ArgumentNullException, and the next assertion shows
        ' no row was written.
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(1, 3, 7, Nothing, Nothing, 10, Nothing, New Date(2026, 1, 5)))
        Assert.Empty(adapter.GetData())
        adapter.Insert(1, 3, 7, Nothing, "Souris", 10, Nothing, New Date(2026, 1, 5))
        Dim voucher = adapter.GetData().Single()
        Assert.True(voucher.Isnum_dépotNull())
        Assert.True(voucher.Isnum_inventaire_matérialNull())
        ' Delete passes Nothing for the two NULL columns and still matches the row.
        Assert.Equal(1, adapter.Delete(1, 3, 7, Nothing, "Souris", 10, Nothing, New Date(2026, 1, 5)))
    End Sub

End Class
