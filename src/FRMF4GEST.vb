Partial Public Class FRMF4GEST
    Inherits FRM__CHIL

#Region "Dichiarazioni"
    ''' <summary>
    ''' Public, so code holding the form can assign or read these objects directly.
    ''' </summary>
    Public oCleGest As CLEF4GEST
    Public oCallParams As CLE__CLDP

    ''' <summary>
    ''' Public DialogResult value that any caller can read or set.
    ''' </summary>
    Public dRes As System.Windows.Forms.DialogResult

#End Region

#Region " Codice generato da Progettazione Windows Form "

    'Richiesto da Progettazione Windows Form

#End Region

End Class
