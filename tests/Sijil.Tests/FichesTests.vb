''' <summary>
''' Checks the client sheets FCH and FCO, opened from Fmenu, by the Ordre and Nom that their report
''' grid shows.
''' </summary>
Public Class FichesTests

    <Fact>
    Public Sub ClientsHabituelsEtOccasionnels_SontSeparesParLeurCIN()
        Nouvelle("Sijil.mdb", "Sijil.sql")
        ' A1 appears twice, so both ALAMI rows go to FCH. B2 appears once, so BENNANI goes to FCO.
        ' CHAKIR's empty CIN appears on neither sheet.
        Executer("Sijil.mdb", "insert into Sijil (Ordre, DateO, Nom, Montant, CIN) values (1, @p0, 'ALAMI', 100, 'A1'), (2, @p0, 'BENNANI', 200, 'B2'), (3, @p0, 'ALAMI', 300, 'A1'), (4, @p0, 'CHAKIR', 400, '')", Today)
        Montrer(Sijil.My.MyProject.Forms.Fmenu)
        Sijil.My.MyProject.Forms.Fmenu.FicheClientsHabituelsToolStripMenuItem.PerformClick()
        Assert.Equal({"1 ALAMI", "3 ALAMI"}, Lignes(Sijil.My.MyProject.Forms.FCH))
        Sijil.My.MyProject.Forms.Fmenu.FicheClientsOccasionnelsToolStripMenuItem.PerformClick()
        Assert.Equal({"2 BENNANI"}, Lignes(Sijil.My.MyProject.Forms.FCO))
    End Sub

    ' The lines that the report shows.
    Private Function Lignes(ByVal f As Sijil.FPrnt) As IEnumerable(Of String)
        Application.DoEvents()
        Dim grille = f.ReportViewer1.Controls.OfType(Of DataGridView)().Single()
        Return From r In grille.Rows.Cast(Of DataGridViewRow)() Select CStr(r.Cells("Ordre").Value & " " & r.Cells("Nom").Value)
    End Function
End Class
