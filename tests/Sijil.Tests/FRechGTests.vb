''' <summary>
''' Checks FRechG's prefix search over Sijil.mdb. "ben" in Text1 lists both names that start with
''' BEN, whatever their case. Clearing Text1 empties the list. "ab9" in TextBox1 matches one entry
''' by CIN, shown as name, CIN, Ordre, date and amount.
''' </summary>
Public Class FRechGTests

    <Fact>
    Public Sub ParNomEtParCIN_ListeLesEntreesQuiCommencentParLeTexte()
        Nouvelle("Sijil.mdb", "Sijil.sql")
        Executer("Sijil.mdb", "insert into Sijil (Ordre, DateO, Nom, Montant, CIN) values (1, @p0, 'BENALI AHMED', 100, 'AB123'), (2, @p0, 'BENNANI SAID', 200, 'CD456'), (3, @p0, 'ALAOUI', 300, 'AB999')", Today)
        Montrer(Sijil.My.MyProject.Forms.Fmenu)
        Sijil.My.MyProject.Forms.Fmenu.فيالسجلToolStripMenuItem.PerformClick()
        Dim f = Sijil.My.MyProject.Forms.FRechG
        f.Text1.Text = "ben"
        Assert.Equal(2, f.ListBox1.Items.Count)
        Assert.StartsWith("BENALI AHMED  CIN  AB123  Num  1", f.ListBox1.Items(0))
        Assert.StartsWith("BENNANI SAID  CIN  CD456  Num  2", f.ListBox1.Items(1))
        f.Text1.Text = ""
        Assert.Empty(f.ListBox1.Items)
        f.TextBox1.Text = "ab9"
        Assert.Equal({"ALAOUI  CIN  AB999  Num  3  Le:  " & Today & "  Montant:  300"}, f.ListBox1.Items.Cast(Of String)())
    End Sub
End Class
