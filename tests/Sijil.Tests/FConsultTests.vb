''' <summary>
''' Drives FConsult as a user would, opened from Fmenu's معاينة item, and checks what its save
''' button writes to Sijil.mdb. After saving, the form hides and the Ordre values are renumbered
''' from 1 in the grid's order. Bureau.NbreS then holds the entry count, and Fajout proposes the
''' next number. The second test shows that saving recreates a missing Bureau row.
''' </summary>
Public Class FConsultTests

    <Fact>
    Public Sub Enregistrer_EcritLesModificationsEtRenumerote()
        Nouvelle("Sijil.mdb", "Sijil.sql")
        For Each nom In {"ALAMI", "BENNANI", "CHAKIR"}
            Executer("Sijil.mdb", "insert into Sijil (Ordre, DateO, Nom, Montant) values (5, @p0, @p1, 100)", Today, nom)
        Next
        Montrer(Sijil.My.MyProject.Forms.Fmenu)
        Sijil.My.MyProject.Forms.Fmenu.معاينةToolStripMenuItem.PerformClick()
        Dim f = Sijil.My.MyProject.Forms.FConsult
        Dim grille = f.SijilDataGridView
        Application.DoEvents()
        Assert.Equal({"ALAMI", "BENNANI", "CHAKIR"}, From r In grille.Rows.Cast(Of DataGridViewRow)() Select r.Cells(6).Value)
        ' What a user does: click a cell and type, select a row and delete it, add a row and type in it.
        grille.CurrentCell = grille.Rows(2).Cells(6)
        grille.CurrentCell.Value = "CHAKIR SAID"
        grille.CurrentCell = grille.Rows(0).Cells(6)
        f.BindingNavigatorDeleteItem.PerformClick()
        f.BindingNavigatorAddNewItem.PerformClick()
        grille.CurrentCell = grille.Rows(2).Cells(6)
        grille.CurrentCell.Value = "DRISSI"
        f.SijilBindingNavigatorSaveItem.PerformClick()
        Assert.False(f.Visible)
        Dim t = Lire("Sijil.mdb", "select Ordre, Nom from Sijil order by Ordre")
        ' ALAMI was deleted, CHAKIR renamed and DRISSI added as the third row. All the inserted
        ' rows had Ordre 5, but saving numbered the rest 1, 2 and 3 in grid order.
        Assert.Equal({"1 BENNANI", "2 CHAKIR SAID", "3 DRISSI"}, From r In t.Rows.Cast(Of DataRow)() Select r(0) & " " & r(1))
        Assert.Equal(3L, Lire("Sijil.mdb", "select NbreS from Bureau").Rows(0)(0))
        Montrer(Sijil.My.MyProject.Forms.Fajout)
        ' Three entries were saved, so Fajout proposes 4, the next number.
        Assert.Equal("4", Sijil.My.MyProject.Forms.Fajout.TNum.Text)
        ' The next معاينة shows the register as it was saved.
        Sijil.My.MyProject.Forms.Fmenu.معاينةToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.Equal({"1 BENNANI", "2 CHAKIR SAID", "3 DRISSI"}, From r In Sijil.My.MyProject.Forms.FConsult.SijilDataGridView.Rows.Cast(Of DataGridViewRow)() Select r.Cells(1).Value & " " & r.Cells(6).Value)
    End Sub

    <Fact>
    Public Sub Enregistrer_SansLigneBureau_LaRemet()
        Nouvelle("Sijil.mdb", "Sijil.sql")
        Executer("Sijil.mdb", "delete from Bureau")
        Executer("Sijil.mdb", "insert into Sijil (Ordre, DateO, Nom, Montant) values (7, @p0, 'ALAMI', 100)", Today)
        Dim f = Sijil.My.MyProject.Forms.FConsult
        Montrer(f)
        f.SijilBindingNavigatorSaveItem.PerformClick()
        Assert.False(f.Visible)
        ' The lone entry's Ordre goes from 7 to 1, and NbreS becomes 1 even though Bureau had been
        ' emptied.
        Assert.Equal(1L, Lire("Sijil.mdb", "select Ordre from Sijil").Rows(0)(0))
        Assert.Equal(1L, Lire("Sijil.mdb", "select NbreS from Bureau").Rows(0)(0))
    End Sub
End Class
