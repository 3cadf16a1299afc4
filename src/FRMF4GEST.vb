Partial Public Class FRMF4GEST
    Inherits FRM__CHIL

#Region "Dichiarazioni"
    ''' <summary>
    ''' Every member in this region is Public, so any code holding the form can read or overwrite
    ''' it. Renaming a member or changing its type affects those callers as well.
    ''' </summary>
    Public oCleGest As CLEF4GEST
    Public oCallParams As CLE__CLDP

    ''' <summary>
    ''' Starts as DialogResult.None until assigned.
    ''' </summary>
    Public dRes As System.Windows.Forms.DialogResult

#End Region

#Region " Codice generato da Progettazione Windows Form "

    'Richiesto da Progettazione Windows Form

#End Region

End Class
