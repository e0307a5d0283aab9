''' <summary>
''' The Statistiques window as the program starts it: each category, through its radio button and
''' the combo, on rows that the test puts into gestion_stock.
''' </summary>
<Collection("gestion_stock")>
Public Class StatistiquesTests

    ''' <summary>
    ''' Show, rather than only New, makes WinForms create the handle and raise Load, as when the
    ''' window is opened; each test wraps it in Using so it is disposed.
    ''' </summary>
    Private Shared Function ShownWindow() As Statistiques
        Dim window As New Statistiques()
        window.Show()
        Return window
    End Function

    ''' <summary>
    ''' TextBox1 is left out: it holds the figure for the combo's selected item and is checked on
    ''' its own.
    ''' </summary>
    Private Shared Function Figures(ByVal window As Statistiques) As String()
        Return {window.TextBox2.Text, window.TextBox3.Text, window.TextBox4.Text}
    End Function

    <Fact>
    Public Sub OpensWithTheCategoriesAndNoFigure()
        Using window = ShownWindow()
            ' The six categories are RadioButton1 to RadioButton6, each driven by one test below.
            Assert.Equal(6, window.GroupBox1.Controls.OfType(Of RadioButton)().Count())
            Assert.All({window.TextBox1, window.TextBox2, window.TextBox3, window.TextBox4}, Sub(box) Assert.False(box.Visible))
            Assert.False(window.ComboBox1.Visible)
            Assert.All({window.Label1, window.Label2, window.Label3, window.Label4, window.Label5}, Sub(label) Assert.Equal("", label.Text))
        End Using
    End Sub

    <Fact>
    Public Sub MatérielCountsByCategoryAndByType()
        ' The collection fixture shares one database across these tests, so each test empties its
        ' own table first; rows left by another test would change the counts.
        StandInDatabase.Run("DELETE FROM matérial")
        Dim insert = "INSERT INTO matérial (num_serie, num_inventaire, marque, type_material, catégorie) VALUES (@p0, @p1, @p2, @p3, @p4)"
        StandInDatabase.Run(insert, 1, 101, "HP", "Souris", "consomable")
        StandInDatabase.Run(insert, 2, 102, "Dell", "Souris", "non consomable")
        StandInDatabase.Run(insert, 3, 103, "HP", "Câble d'alimentation", "consomable")
        StandInDatabase.Run(insert, 4, 104, "HP", "", "autre")
        Using window = ShownWindow()
            window.RadioButton1.Checked = True
            ' Worked: rows 1 and 3 are consomable (2), row 2 is non consomable (1), and all four
            ' rows make 4; the autre row counts only in the total.
            Assert.Equal({"2", "1", "4"}, Figures(window))
            ' Each distinct type_material appears once, the empty one included; the test sorts
            ' ordinally because the order of the window's items is not asserted.
            Assert.Equal({"", "Câble d'alimentation", "Souris"}, window.ComboBox1.Items.Cast(Of String)().OrderBy(Function(item) item, StringComparer.Ordinal).ToArray())
            window.ComboBox1.SelectedItem = "Souris"
            Assert.Equal("2", window.TextBox1.Text)
            window.ComboBox1.SelectedItem = "Câble d'alimentation"
            Assert.Equal("1", window.TextBox1.Text)
            ' Selecting "" counts row 4, so an empty type is matched as a value like any other.
            window.ComboBox1.SelectedItem = ""
            Assert.Equal("1", window.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StockTotalsEveryDépot()
        StandInDatabase.Run("DELETE FROM dépot")
        Using window = ShownWindow()
            window.RadioButton2.Checked = True
            ' With no dépot rows, all three boxes are empty rather than 0.
            Assert.Equal({"", "", ""}, Figures(window))
            StandInDatabase.Run("INSERT INTO dépot (num_dépot, qte_entrée, qte_sortie) VALUES (@p0, @p1, @p2)", 1, 10, 3)
            StandInDatabase.Run("INSERT INTO dépot (num_dépot, qte_entrée, qte_sortie) VALUES (@p0, @p1, @p2)", 2, 50, 5)
            window.RadioButton2.Checked = False
            ' Setting Checked to True while it is already True raises no CheckedChanged, so the
            ' test unchecks and rechecks to make the window query again.
            window.RadioButton2.Checked = True
            ' Worked: entrée 10 + 50 = 60, sortie 3 + 5 = 8, stock 60 − 8 = 52.
            Assert.Equal({"60", "8", "52"}, Figures(window))
            Assert.False(window.ComboBox1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub BonDeCommandeCountsVouchersAndQuantities()
        StandInDatabase.Run("DELETE FROM bande_commande")
        Using window = ShownWindow()
            window.RadioButton3.Checked = True
            ' On an empty table, the first and third figures show 0 while the middle one stays
            ' empty.
            Assert.Equal({"0", "", "0"}, Figures(window))
            Dim insert = "INSERT INTO bande_commande (num_bande, qte_commande, ppr_commande, matériel_commandé, num_serie, date_bon) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)"
            StandInDatabase.Run(insert, 1, 3, 7, "Souris", 1, New Date(2026, 1, 5))
            StandInDatabase.Run(insert, 2, 4, 7, "Écran", 2, New Date(2026, 1, 6))
            window.RadioButton3.Checked = False
            window.RadioButton3.Checked = True
            ' Two vouchers, quantities 3 + 4 = 7; both rows share ppr_commande 7, the only
            ' inserted column with a single value, and the third figure is 1.
            Assert.Equal({"2", "7", "1"}, Figures(window))
        End Using
    End Sub

    <Fact>
    Public Sub CommandeCountsOrdersAndQuantityByType()
        StandInDatabase.Run("DELETE FROM commande")
        Dim insert = "INSERT INTO commande (num_commande, type_commande, qte_commande, date_commande) VALUES (@p0, @p1, @p2, @p3)"
        StandInDatabase.Run(insert, 1, "PC", 3, New Date(2026, 1, 5))
        StandInDatabase.Run(insert, 2, "Écran", 4, New Date(2026, 3, 2))
        StandInDatabase.Run(insert, 3, "PC", 5, New Date(2026, 2, 1))
        Using window = ShownWindow()
            window.RadioButton6.Checked = True
            ' Three orders, 3 + 4 + 5 = 12; the third box holds the latest date_commande, row 2's
            ' rather than the last inserted, as Date.ToString gives it in the current culture.
            Assert.Equal({"3", "12", New Date(2026, 3, 2).ToString()}, Figures(window))
            Assert.Equal({"PC", "Écran"}, window.ComboBox1.Items.Cast(Of String)().OrderBy(Function(item) item, StringComparer.Ordinal).ToArray())
            window.ComboBox1.SelectedItem = "PC"
            ' The PC rows give 3 + 5 = 8, so the combo figure sums qte_commande for the type
            ' rather than counting its orders.
            Assert.Equal("8", window.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UtilisateurCountsAccountsByType()
        StandInDatabase.Run("DELETE FROM utilisateur")
        For Each account In {"admin:Administrateur", "alice:Utilisateur", "bob:Utilisateur", "invite:Invité"}
            StandInDatabase.Run("INSERT INTO utilisateur (nom_utilisateur, Type_compte) VALUES (@p0, @p1)", account.Split(":"c)(0), account.Split(":"c)(1))
        Next
        Using window = ShownWindow()
            window.RadioButton4.Checked = True
            ' One Administrateur, two Utilisateur, four accounts in all; the Invité account counts
            ' only in the total.
            Assert.Equal({"1", "2", "4"}, Figures(window))
        End Using
    End Sub

    <Fact>
    Public Sub LivraisonCountsDeliveredQuantities()
        StandInDatabase.Run("DELETE FROM livraison")
        For Each delivery In {5, 2, 9}
            StandInDatabase.Run("INSERT INTO livraison (num_livraison, qte_livraison) VALUES (@p0, @p1)", delivery * 10, delivery)
        Next
        Using window = ShownWindow()
            window.RadioButton5.Checked = True
            ' Worked: three deliveries, 5 + 2 + 9 = 16, and 2 equals the smallest quantity.
            Assert.Equal({"3", "16", "2"}, Figures(window))
        End Using
    End Sub

    <Fact>
    Public Sub AFailingStatementReachesTheCallerAsSqlException()
        ' The SQLite failure travels back as the ERROR token built in Execute, which SqlClient
        ' raises as SqlException with SQLite's own text in its message.
        Dim failure = Assert.Throws(Of SqlException)(Sub() opensql("select qte from pas_de_table", "pas_de_table"))
        Assert.Contains("no such table", failure.Message)
    End Sub

End Class
