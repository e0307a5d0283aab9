''' <summary>
''' Shows summary figures for one category of the stock database at a time, chosen by six radio
''' buttons. Each button's CheckedChanged handler sets which of the four text boxes and the combo
''' box are visible and writes the five captions. It then runs aggregate queries through opensql,
''' clearing the shared ds before each one and reading the single result row from dt. For the
''' material and order categories, the combo box is refilled with that table's distinct types, and
''' picking one fills TextBox1 with a figure for that type. Captions pair with boxes by position:
''' Label1 names the combo, and Label2 to Label5 name TextBox1 to TextBox4.
''' </summary>
Public Class Statistiques

    Private Sub Statistiques_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Nothing is shown until a category is chosen; each category handler then sets its own
        ' visibility and captions afresh.
        TextBox1.Visible = False
        TextBox2.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        ComboBox1.Visible = False
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
        Label5.Text = ""
        ' Focus starts on the group box: a category button that took it would check itself and
        ' load its figures before any category is chosen.
        ActiveControl = GroupBox1

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs both when the button is checked and when it is cleared, since Checked is not tested, so
    ''' its queries also run when another category is picked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        TextBox1.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        ComboBox1.Visible = True
        Label1.Text = "Matériel"
        Label2.Text = "Quantité"
        Label3.Text = "Les consomables"
        Label4.Text = "Les non consomables"
        Label5.Text = "Qté_Total"

        ' None of these aggregates has a GROUP BY, so each query returns exactly one row even on
        ' an empty table and dt.Rows(0) exists; COUNT gives 0 in that case.
        ds.Clear()
        opensql("select COUNT(*)[nbr_consomable] from matérial where catégorie ='consomable'", "matérial")
        TextBox2.Text = dt.Rows(0)("nbr_consomable").ToString

        ds.Clear()
        opensql("select COUNT(*)[nbr_non_consomable] from matérial where catégorie ='non consomable'", "matérial")
        TextBox3.Text = dt.Rows(0)("nbr_non_consomable").ToString

        ds.Clear()
        ' The two category counts need not add up to this total: rows whose catégorie is neither
        ' value, or is NULL, are counted only here.
        opensql("select count(*)[nbr_total] from matérial", "matérial")
        TextBox4.Text = dt.Rows(0)("nbr_total").ToString

        ' The list is cleared before refilling so types from the order view are not mixed in; the
        ' distinct query gives each type once.
        ComboBox1.Items.Clear()
        ds.Clear()
        opensql("select distinct type_material from matérial", "matérial")
        For i As Integer = 0 To dt.Rows.Count - 1 Step 1
            ComboBox1.Items.Add(dt.Rows(i)("type_material").ToString)

        Next

    End Sub

    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Only three figures apply to this view, so TextBox1, the combo and the first two captions
        ' are hidden or blanked.
        TextBox1.Visible = False
        ComboBox1.Visible = False
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = "Qté_entrée"
        Label4.Text = "Qté_sortie"
        Label5.Text = "Qté_en stocke"

        ds.Clear()
        ' Totals over every dépot row; with no row each SUM is NULL, shown as an empty box.
        opensql("select sum(qte_entrée)[qte_entrée] ,sum(qte_sortie)[qte_sortie],sum(qte_entrée-qte_sortie) [qte_en stock] from dépot ", "dépot")
        TextBox2.Text = dt.Rows(0)("qte_entrée").ToString
        TextBox3.Text = dt.Rows(0)("qte_sortie").ToString
        ' The stock column sums entrée minus sortie row by row, and a row where either value is
        ' NULL drops out of it: a row with entrée 5 and sortie NULL adds 5 to the first box but
        ' nothing to this one.
        TextBox4.Text = dt.Rows(0)("qte_en stock").ToString

    End Sub

    Private Sub RadioButton3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        TextBox1.Visible = False
        ComboBox1.Visible = False
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = "nbr de bons"
        Label4.Text = "nbr de matériels commandés"
        Label5.Text = "nbr de personnels demandeurs"
        ds.Clear()
        opensql("select COUNT(*)[nbr_bons] from bande_commande", "bande_commande")
        TextBox2.Text = dt.Rows(0)("nbr_bons").ToString
        ds.Clear()
        ' Quantities are summed here, so a row with qte_commande 3 adds 3 to this box but only 1
        ' to the count above.
        opensql("select sum(qte_commande)[nbr_matériel_commandé] from bande_commande", "bande_commande")
        TextBox3.Text = dt.Rows(0)("nbr_matériel_commandé").ToString
        ds.Clear()
        ' A requester with several vouchers is counted once.
        opensql("select count(distinct ppr_commande) [demandeurs] from bande_commande ", "bande_commande")
        TextBox4.Text = dt.Rows(0)("demandeurs").ToString

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The combo serves two views, so the checked button decides which table the selected type
        ' is looked up in; with neither checked, nothing is queried.
        If RadioButton1.Checked = True Then
            ds.Clear()
            ' Each single quote in the chosen type is doubled so it stays inside the SQL string
            ' literal: a type l'écran is sent as 'l''écran'.
            opensql("select COUNT(*)[nbr_piéce_par_selection] from matérial where type_material='" & Replace(CStr(ComboBox1.SelectedItem), "'", "''") & "'", "matérial")
            TextBox1.Text = dt.Rows(0)("nbr_piéce_par_selection").ToString
        ElseIf RadioButton6.Checked = True Then
            ds.Clear()
            opensql("select SUM(qte_commande)[Qté_Commandé] from commande where type_commande ='" & Replace(CStr(ComboBox1.SelectedItem), "'", "''") & "'", "commande")
            TextBox1.Text = dt.Rows(0)("Qté_Commandé").ToString
        End If

    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        TextBox1.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        ComboBox1.Visible = True
        Label1.Text = "type_commande"
        Label2.Text = "Qté_commandé"
        Label3.Text = "Nbr_commande"
        Label4.Text = "Total_Commandés"
        Label5.Text = "Date_dérniere_commande"

        ds.Clear()
        opensql("select COUNT(*)[nbr_commande] from commande", "commande")
        TextBox2.Text = dt.Rows(0)("nbr_commande").ToString

        ds.Clear()
        opensql("select SUM(qte_commande)[Total_Commandés] from commande ", "commande")
        TextBox3.Text = dt.Rows(0)("Total_Commandés").ToString

        ds.Clear()
        ' MAX gives the latest order date, or NULL and an empty box when there are no orders.
        opensql("select MAX(date_commande)[Date_dérnier_commande] from commande", "commande")
        TextBox4.Text = dt.Rows(0)("Date_dérnier_commande").ToString

        ComboBox1.Items.Clear()
        ds.Clear()
        opensql("select distinct type_commande from commande", "commande")
        For i As Integer = 0 To dt.Rows.Count - 1 Step 1
            ComboBox1.Items.Add(dt.Rows(i)("type_commande").ToString)

        Next

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        TextBox1.Visible = False
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        ComboBox1.Visible = False
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = "Nbr_Administrateur"
        Label4.Text = "Nbr_utilisateur"
        Label5.Text = "Nbr_Compte"


        ds.Clear()
        ' This total goes to TextBox4; accounts whose Type_compte is neither Administrateur nor
        ' Utilisateur appear only here, so the two boxes below can add up to less.
        opensql("select COUNT(*)[nbr_user] from utilisateur ", "utilisateur")
        TextBox4.Text = dt.Rows(0)("nbr_user").ToString

        ds.Clear()
        opensql("select COUNT(*)[nbr_admin] from utilisateur where Type_compte ='Administrateur'", "utilisateur")
        TextBox2.Text = dt.Rows(0)("nbr_admin").ToString
        ds.Clear()
        opensql("select COUNT(*)[nbr_user] from utilisateur where Type_compte ='Utilisateur'", "utilisateur")
        TextBox3.Text = dt.Rows(0)("nbr_user").ToString


    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        TextBox1.Visible = False
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        ComboBox1.Visible = False
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = "Nbr_livraison"
        Label4.Text = "Qté_total_livré"
        Label5.Text = "Qté_minimal_livré"

        ds.Clear()
        opensql("select COUNT (*) [nbr_livraison] from livraison ", "livraison")
        TextBox2.Text = dt.Rows(0)("nbr_livraison").ToString
        ds.Clear()
        opensql("select sum(qte_livraison)[Qté_total_livré] from livraison ", "livraison")
        TextBox3.Text = dt.Rows(0)("Qté_total_livré").ToString
        ds.Clear()
        ' With no deliveries, SUM and MIN are NULL and leave their boxes empty, while the count
        ' shows 0.
        opensql("select min(qte_livraison )[Qté_minimal_livré] from livraison ", "livraison")
        TextBox4.Text = dt.Rows(0)("Qté_minimal_livré").ToString
    End Sub

End Class
