' Holds the program's shared database state and the details of the establishment, kept in public
' module-level variables. connect, connectG and connectAncien each point the shared cnx at a Jet
' database beside the executable and open it, replacing whatever cnx held before. connectArchive
' opens a second connection, cnx1, only when that year's file exists, and reports the result
' through trouve. Etab reads the etablis table through cnx, so a connect call has to run first.
' deconnect closes both connections.
Imports System.Data.OleDb

Module Module1
    Public cnx, cnx1 As OleDbConnection
    Public cmd, cmd1, cmd2 As OleDbCommand
    Public dta, dta1, dta2 As OleDbDataAdapter
    Public cmdb, cmdb1, cmdb2 As OleDbCommandBuilder
    Public dts As New DataSet
    Public dts1 As New DataSet
    Public dts2 As New DataSet
    Public dtt, dtt1, dtt2 As DataTable
    Public dtc, dtc1, dtc2 As DataColumn
    Public dtr, dtr1, dtr2 As DataRow
    Public xls As Microsoft.Office.Interop.Excel.Application
    Public rownum, rownum1, nbre As Integer
    Public conn, conn1, path, sql, sql1 As String
    Public n1, n2, n3, nbnb, xx, yy, zz, Lecteur, xnom, xCIN As Object
    Public xnbonV, xnbon As Object
    Public NbreB As Object = 1
    Private xdate, xdat1, xdat2 As DateTime
    Public trouve As Boolean
    Public xannée, xan As Object
    Public ClientGrt As Boolean
    Public xbank, xcni, xEtablis, codEtablis, AdressEtab As String
    Public xcodebnk, xvilleE, xTel, xFax, xRC, xIF, xAdressEtab As String
    Public xPatente, xICE, xCompte, XCapital, xCNSS As String

    Sub connect()
        conn = "provider = microsoft.jet.oledb.4.0 ; data source =" & Application.StartupPath & "\Sijil.mdb"
        cnx = New OleDbConnection
        cnx.ConnectionString = conn
        cnx.Open()
    End Sub

    Sub connectG()
        conn = "provider = microsoft.jet.oledb.4.0 ; data source =" & Application.StartupPath & "\ChangeG.mdb"
        cnx = New OleDbConnection
        cnx.ConnectionString = conn
        cnx.Open()
    End Sub

    Sub connectAncien(ByVal annee As Object)
        xan = annee
        ' The path gains a subfolder named after annee, so an annee of "X" opens
        ' StartupPath\X\ChangeG.mdb.
        conn = "provider = microsoft.jet.oledb.4.0 ; data source =" & Application.StartupPath & "\" & xan & "\ChangeG.mdb"
        cnx = New OleDbConnection
        cnx.ConnectionString = conn
        cnx.Open()
    End Sub

    Sub connectArchive(ByVal annee As Object)
        xan = annee
        Dim b As String = ""
        trouve = False
        ' Dir returns an empty string when no file matches, which leaves trouve False and cnx1
        ' untouched.
        b = Dir(Application.StartupPath & "\" & xan & "\ChangeG.mdb", vbNormal)
        If b <> "" Then
            trouve = True
            conn1 = "provider = microsoft.jet.oledb.4.0 ; data source =    " & Application.StartupPath & "\" & xan & "\ChangeG.mdb;"
            cnx1 = New OleDbConnection
            cnx1.ConnectionString = conn1
            cnx1.Open()
        End If
    End Sub

    Sub Etab()
        ' Any failing step is skipped instead of raised, so a missing table or connection does not
        ' stop the routine.
        On Error Resume Next
        ' Clearing the dataset first keeps repeated calls from piling rows into "Etablis", so
        ' Rows(0) below is the row just read.
        dts.Clear()
        sql = "select * from etablis"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Etablis")
        dtt = dts.Tables("Etablis")
        ' Each field first gets a single-space default, and capital gets 0. A column holding an
        ' empty string then leaves its default in place.
        xEtablis = " "
        codEtablis = " "
        AdressEtab = " "
        xvilleE = " "
        xTel = " "
        xRC = " "
        xIF = " "
        xPatente = " "
        xCompte = " "
        XCapital = 0
        xCNSS = " "
        xICE = " "

        If dtt.Rows(0).Item("nometab") <> "" Then xEtablis = dtt.Rows(0).Item("nometab")
        If dtt.Rows(0).Item("numautorise") <> "" Then codEtablis = dtt.Rows(0).Item("numautorise")
        If dtt.Rows(0).Item("Adresse") <> "" Then AdressEtab = dtt.Rows(0).Item("Adresse")
        If dtt.Rows(0).Item("Ville") <> "" Then xvilleE = dtt.Rows(0).Item("Ville")
        If dtt.Rows(0).Item("téléphone") <> "" Then xTel = dtt.Rows(0).Item("téléphone")
        If dtt.Rows(0).Item("RC") <> "" Then xRC = dtt.Rows(0).Item("RC")
        If dtt.Rows(0).Item("IF") <> "" Then xIF = dtt.Rows(0).Item("IF")
        If dtt.Rows(0).Item("Patente") <> "" Then xPatente = dtt.Rows(0).Item("Patente")
        If dtt.Rows(0).Item("compte") <> "" Then xCompte = dtt.Rows(0).Item("compte")
        ' Capital is compared as a number and copied only when it is above 0.
        If dtt.Rows(0).Item("capital") > 0 Then XCapital = dtt.Rows(0).Item("capital")
        If dtt.Rows(0).Item("CNSS") <> "" Then xCNSS = dtt.Rows(0).Item("CNSS")
        If dtt.Rows(0).Item("ICE") <> "" Then xICE = dtt.Rows(0).Item("ICE")
        dtt.Clear()
    End Sub
    Sub deconnect()
        ' Errors are ignored here, so closing cnx1 does not stop the routine when connectArchive
        ' never opened it.
        On Error Resume Next
        cnx.Close()
        cnx1.Close()
        sql = ""
        conn = Nothing
    End Sub

End Module
