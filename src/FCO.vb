''' <summary>
''' Fiche Clients Occasionnels: FPrnt's report over the register entries of the occasional clients,
''' whose CIN stands in exactly one entry.
''' </summary>
Public Class FCO
    Inherits FPrnt

    ' Runs before FPrnt_Load, which fills the report from TmpSijil.
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        RemplirTmpSijil("= 1")
        MyBase.OnLoad(e)
    End Sub
End Class
