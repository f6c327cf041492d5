Imports System.Data.OleDb
Public Class Fajout
    ' True when the form opens and after a save: only then does Activated reset the fields.
    Private vider As Boolean = True

    ''' <summary>
    ''' Activated fires each time the form regains focus, so the proposed number is read again on
    ''' every return; the defaults and the cleared fields come back only when vider is set, so typed
    ''' input stays.
    ''' </summary>
    Private Sub Fajout_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' remplir les champs par les valeurs par defaut 
        If vider Then
            RBachat.Checked = True
            DateTimePicker1.Value = Today
            TDate.Text = Today
        End If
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
        If vider Then
            TCIN.Text = ""
            TNom.Text = ""
            TNatureB.Text = ""
            Tremarques.Text = ""
            TMontant.Text = ""
        End If
        vider = False
    End Sub

    Private Sub Fajout_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim sn As String
        ' enregistrement des donnée 
        If TNom.Text <> "" And TMontant.Text <> "" Then
            ' A date or an amount that can't be read is refused with a message, and nothing is saved.
            If Not IsDate(TDate.Text) Then
                MsgBox("Date invalide !")
                Exit Sub
            End If
            ' The amount takes a comma or a point before its decimals: "150,75" gives 150.75.
            Dim montant As Double
            If Not Double.TryParse(Replace(TMontant.Text, ",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, montant) Then
                MsgBox("Montant invalide !")
                Exit Sub
            End If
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
            dtr("Montant") = montant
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
            vider = True
            Fajout_Activated(Me, EventArgs.Empty)
        End If

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' affectation de valeur de calendrier vers la zone de texte de date 
        TDate.Text = DateTimePicker1.Value
    End Sub
End Class
