Imports System.Data.OleDb
Public Class Fajout

    ''' <summary>
    ''' Activated fires each time the form regains focus, so the defaults, the proposed number and
    ''' the cleared fields come back on every return, wiping any typed input.
    ''' </summary>
    Private Sub Fajout_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' remplir les champs par les valeurs par defaut 
        RBachat.Checked = True
        DateTimePicker1.Value = Today
        TDate.Text = Today
        'lire le dernier ordre 
        connect()
        sql = "select * from Bureau"
        dts1.Clear()
        ' instruction SQL 
        'lecture de la base 
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dta1.Fill(dts1, "Bureau")
        dtt1 = dts1.Tables("Bureau")
        ' The next order is the first Bureau row's NbreS plus one, e.g. 41 gives 42.
        NbreB = dtt1.Rows(0).Item("NbreS")
        NbreB = NbreB + 1
        TNum.Text = NbreB
        ' vider les champs 
        dts1.Clear()
        TCIN.Text = ""
        TNom.Text = ""
        TNatureB.Text = ""
        Tremarques.Text = ""
        TMontant.Text = ""
    End Sub

    Private Sub Fajout_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim sn As String
        ' enregistrement des donnée 
        If TNom.Text <> "" And TMontant.Text <> "" Then
            connect()
            ' connexion a la base de données 
            sql = "select * from Sijil"
            dts1.Clear()
            ' instruction SQL
            ' lecture de la base de données 
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Sijil")
            dtt1 = dts1.Tables("Sijil")
            ' charger le code de la nature 
            sn = ""
            ' With neither choice checked, CodeNat stays empty.
            If RBachat.Checked Then sn = "A"
            If RBvente.Checked Then sn = "V"
            ' enregistrement 
            dtr = dts1.Tables("Sijil").NewRow
            ' insertion de l'enregistrement 
            dtr("CIN") = TCIN.Text
            ' The saved order is NbreB from the last activation; editing TNum has no effect.
            dtr("Ordre") = NbreB
            dtr("DateO") = DateValue(TDate.Text)
            dtr("Nom") = TNom.Text
            ' Val keeps only the leading number: "150abc" gives 150, "abc" gives 0.
            dtr("Montant") = Val(TMontant.Text)
            dtr("Nature") = TNatureB.Text
            dtr("CodeNat") = sn
            dtr("Natbenif") = ""
            ' sauvegarde de l'enregistrement 
            dts1.Tables("Sijil").Rows.Add(dtr)
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Sijil")
            ' nettoyage 
            dts1.Clear()
            ' mise a jours de l'ordre 
            connect()
            sql = "select * from Bureau"
            dts1.Clear()
            ' instruction SQL 
            'lecture de la base 
            cmd1 = New OleDbCommand(sql)
            dta1 = New OleDbDataAdapter(cmd1)
            cmd1.Connection = cnx
            dta1.Fill(dts1, "Bureau")
            dtt1 = dts1.Tables("Bureau")
            ' The count is written back only after the Sijil row is saved, so the next activation
            ' proposes NbreB + 1.
            dtt1.Rows(0).Item("NbreS") = NbreB
            cmdb1 = New OleDbCommandBuilder(dta1)
            dta1.Update(dts1, "Bureau")
            ' nettoyage de jeu de question 
            dts1.Clear()
            ' message d'information
            MsgBox("c'est enregistré !")
            ' Under Mono the form gets no Activated when the message closes: propose the next entry here.
            Fajout_Activated(Me, EventArgs.Empty)
        End If

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' affectation de valeur de calendrier vers la zone de texte de date 
        TDate.Text = DateTimePicker1.Value
    End Sub
End Class
