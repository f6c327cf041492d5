''' <summary>
''' Checks FRech, opened from Fmenu's archive item. It searches this year's ChangeG.mdb and last
''' year's copy in a folder named after that year. Archives builds both databases with sales (Vente,
''' CIN in CNI) and purchases (Achat, CIN in Autorite). The results fill five parallel lists: names
''' in ListBox2, CIN in ListBox1, dates in ListBox3, NumBT in ListBox4 and amounts in ListBox5.
''' </summary>
Public Class FRechTests

    ' ChangeG.mdb of this year and the archive of last year, with sales and purchases in both.
    Private Function Archives() As Sijil.FRech
        ' For example, when run in 2025 this is "2024/ChangeG.mdb", under the same startup folder
        ' as ChangeG.mdb.
        Dim archive As String = Year(Today) - 1 & "/ChangeG.mdb"
        Nouvelle("Sijil.mdb", "Sijil.sql")
        Nouvelle("ChangeG.mdb", "ChangeG.sql")
        Nouvelle(archive, "ChangeG.sql")
        Executer("ChangeG.mdb", "insert into Vente (NumBT, Numborderau, DateO, Client, CNI, ContreValDH) values ('V1', 'B1', @p0, 'BENALI AHMED', 'AB123', 1500.5), ('V2', 'B2', @p0, 'ZAHRA', 'CD456', 20)", Today)
        Executer("ChangeG.mdb", "insert into Achat (NumBT, Numborderau, DateO, Client, Autorite, ContreValDH) values ('A1', 'B3', @p0, 'benali said', 'AB777', 5.5)", Today)
        Executer(archive, "insert into Vente (NumBT, Numborderau, DateO, Client, CNI, ContreValDH) values ('V9', 'B9', @p0, 'BENALI OMAR', 'AB999', 99)", Today.AddYears(-1))
        Executer(archive, "insert into Achat (NumBT, Numborderau, DateO, Client, Autorite, ContreValDH) values ('A9', 'B8', @p0, 'ZAHRA', 'AB123', 7)", Today.AddYears(-1))
        Montrer(Sijil.My.MyProject.Forms.Fmenu)
        Sijil.My.MyProject.Forms.Fmenu.فيالارشيفToolStripMenuItem.PerformClick()
        Montrer(Sijil.My.MyProject.Forms.FRech)
        Return Sijil.My.MyProject.Forms.FRech
    End Function

    Private Function Colonne(ByVal liste As ListBox) As String()
        Return liste.Items.Cast(Of Object)().Select(Function(x) CStr(x)).ToArray()
    End Function

    <Fact>
    Public Sub ParNom_VentesEtAchatsDeCetteAnneeEtDeLArchive()
        Dim f = Archives()
        f.Text1.Text = "ben"
        ' Sales come before purchases, and this year's rows before the archive's: V1, then V9,
        ' then A1.
        Assert.Equal({"BENALI AHMED", "BENALI OMAR", "benali said"}, Colonne(f.ListBox2))
        Assert.Equal({"AB123", "AB999", "AB777"}, Colonne(f.ListBox1))
        Assert.Equal({"V1", "V9", "A1"}, Colonne(f.ListBox4))
        ' Amounts show two decimals and at least two integer digits, so 5.5 becomes "05.50".
        Assert.Equal({"1500.50", "99.00", "05.50"}, Colonne(f.ListBox5))
        Assert.Equal(CStr(Today.AddYears(-1)), Colonne(f.ListBox3)(1))
        f.ListBox2.SelectedIndex = 2
        ' Selecting a line in ListBox2 selects the same index in the four other lists.
        Assert.Equal({2, 2, 2, 2}, {f.ListBox1.SelectedIndex, f.ListBox3.SelectedIndex, f.ListBox4.SelectedIndex, f.ListBox5.SelectedIndex})
    End Sub

    <Fact>
    Public Sub ParCIN_CNIDesVentesEtAutoriteDesAchats()
        Dim f = Archives()
        f.TextBox1.Text = "ab1"
        Assert.Equal({"AB123", "AB123"}, Colonne(f.ListBox1))
        Assert.Equal({"BENALI AHMED", "ZAHRA"}, Colonne(f.ListBox2))
        Assert.Equal({"1500.50", "07.00"}, Colonne(f.ListBox5))
    End Sub

    <Fact>
    Public Sub SansVenteCetteAnnee_UneRechercheRemplaceLaPrecedente()
        Dim f = Archives()
        Executer("ChangeG.mdb", "delete from Vente")
        f.Text1.Text = "ben"
        f.Text1.Text = "zah"
        ' "zah" replaces the results of "ben" rather than adding to them, even with no sale this
        ' year.
        Assert.Equal({"ZAHRA"}, Colonne(f.ListBox2))
        f.TextBox1.Text = "ab7"
        f.TextBox1.Text = "ab9"
        Assert.Equal({"AB999"}, Colonne(f.ListBox1))
    End Sub
End Class
