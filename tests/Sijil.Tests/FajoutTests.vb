''' <summary>
''' Checks Fajout, the entry form. Button1 saves an entry with the proposed Ordre and, by default,
''' today's date. CodeNat is "A", or "V" when RBvente is checked. The form then clears its fields
''' and proposes the next number, and NbreS follows the count. An empty name saves nothing and shows
''' no message. An unreadable date or amount is refused with a message, and "150,75" is read as
''' 150.75.
''' </summary>
Public Class FajoutTests

    <Fact>
    Public Sub UneEntreeAchatEtUneVente_SontEnregistrees()
        Nouvelle("Sijil.mdb", "Sijil.sql")
        Montrer(Sijil.My.MyProject.Forms.Fmenu)
        Sijil.My.MyProject.Forms.Fmenu.تسجيلToolStripMenuItem.PerformClick()
        Dim f = Sijil.My.MyProject.Forms.Fajout
        Montrer(f)
        Assert.Equal("1", f.TNum.Text)
        Assert.Equal(Today, DateValue(f.TDate.Text))
        f.TNom.Text = "BENALI AHMED"
        f.TCIN.Text = "AB123"
        f.TNatureB.Text = "Tourisme"
        f.TMontant.Text = "1500.5"
        Assert.Contains("c'est enregistré !", Messages(Sub() f.Button1.PerformClick()))
        ' The message closed, no Activated in between: the form proposes the next entry itself.
        Assert.Equal({"2", "", "", "", ""}, {f.TNum.Text, f.TNom.Text, f.TCIN.Text, f.TNatureB.Text, f.TMontant.Text})
        f.RBvente.Checked = True
        f.TNom.Text = "ZAHRA"
        f.TCIN.Text = "CD456"
        f.TNatureB.Text = "Voyage"
        f.TMontant.Text = "300"
        ' The user goes to another window and comes back: what was typed stays.
        Montrer(f)
        Messages(Sub() f.Button1.PerformClick())
        Dim t = Lire("Sijil.mdb", "select Ordre, DateO, Nom, Montant, Nature, CodeNat, CIN from Sijil order by Ordre")
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal({1L, Today, "BENALI AHMED", 1500.5, "Tourisme", "A", "AB123"}, t.Rows(0).ItemArray)
        Assert.Equal({2L, Today, "ZAHRA", 300.0, "Voyage", "V", "CD456"}, t.Rows(1).ItemArray)
        ' Two entries were saved, so NbreS is 2, matching the 2 that Fajout proposed after the
        ' first one.
        Assert.Equal(2L, Lire("Sijil.mdb", "select NbreS from Bureau").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SansNom_RienNEstEnregistre()
        Nouvelle("Sijil.mdb", "Sijil.sql")
        Dim f = Sijil.My.MyProject.Forms.Fajout
        Montrer(f)
        f.TMontant.Text = "300"
        Assert.Empty(Messages(Sub() f.Button1.PerformClick()))
        Assert.Equal(0, Lire("Sijil.mdb", "select * from Sijil").Rows.Count)
        Assert.Equal(0L, Lire("Sijil.mdb", "select NbreS from Bureau").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DateOuMontantIllisible_Refuse_MontantAVirgule_Lu()
        Nouvelle("Sijil.mdb", "Sijil.sql")
        Dim f = Sijil.My.MyProject.Forms.Fajout
        Montrer(f)
        f.TNom.Text = "KARIMI"
        f.TMontant.Text = "150,75"
        f.TDate.Text = "32/13/2026"
        Assert.Contains("Date invalide !", Messages(Sub() f.Button1.PerformClick()))
        f.TDate.Text = CStr(Today)
        f.TMontant.Text = "abc"
        Assert.Contains("Montant invalide !", Messages(Sub() f.Button1.PerformClick()))
        Assert.Equal(0, Lire("Sijil.mdb", "select * from Sijil").Rows.Count)
        f.TMontant.Text = "150,75"
        Assert.Contains("c'est enregistré !", Messages(Sub() f.Button1.PerformClick()))
        ' The comma in "150,75" is read as the decimal separator, so 150.75 is stored.
        Assert.Equal(150.75, Lire("Sijil.mdb", "select Montant from Sijil").Rows(0)(0))
    End Sub
End Class
