''' <summary>
''' Checks how Fmenu starts against a fresh Sijil.mdb. When ChangeG.mdb is present, Label2 shows the
''' NomEtab stored in its Etablis table. When that file is deleted, the archive menu item shows "Tu
''' n'est pas Client !!!" and opens no FRech.
''' </summary>
Public Class DemarrageTests

    <Fact>
    Public Sub AvecChangeG_LeMenuMontreLEtablissement()
        Nouvelle("Sijil.mdb", "Sijil.sql")
        Nouvelle("ChangeG.mdb", "ChangeG.sql")
        Executer("ChangeG.mdb", "update Etablis set NomEtab = 'CHANGE ATLAS'")
        Montrer(Sijil.My.MyProject.Forms.Fmenu)
        Assert.Equal("CHANGE ATLAS", Sijil.My.MyProject.Forms.Fmenu.Label2.Text)
    End Sub

    <Fact>
    Public Sub SansChangeG_LArchiveEstRefusee()
        Nouvelle("Sijil.mdb", "Sijil.sql")
        IO.File.Delete(Chemin("ChangeG.mdb"))
        Montrer(Sijil.My.MyProject.Forms.Fmenu)
        Dim textes = Messages(Sub() Sijil.My.MyProject.Forms.Fmenu.فيالارشيفToolStripMenuItem.PerformClick())
        Assert.Contains("Tu n'est pas Client !!!", textes)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is Sijil.FRech)
    End Sub
End Class
