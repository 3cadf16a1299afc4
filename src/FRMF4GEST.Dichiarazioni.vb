Partial Public Class FRMF4GEST
    Inherits SytaVan.FRM__CHIL

#Region "Declare"
    ''' <summary>
    ''' fStato is True in edit state. Closing the form asks for confirmation only while it is True,
    ''' and only then does the offset-credit button pass the form's year, month and number to its
    ''' dialog.
    ''' </summary>
    Dim fStato As Boolean = False
    Dim i As Integer = 0
    Dim lProgr As Long = 0
    Dim nSez As Integer = 0
    Dim nSottoSez As Integer = 0
    Dim nTmp As Integer = 0
    Dim strIdDeleted As String = ""
    Dim strNome As String = ""
    ''' <summary>
    ''' New String(6) {} makes seven slots, indexes 0 to 6, and each one starts as Nothing rather
    ''' than an empty string.
    ''' </summary>
    Dim strEwhere() As String = New String(6) {}
    Dim strDescr As String = ""
    ''' <summary>
    ''' This is the print layout that both print buttons pass to FileStampa. It stays "bsf42007"
    ''' until tlbNuovo picks a layout from the new form's date: year 2013 with month 7 gives
    ''' bsf42013, and year 2012 with month 6 gives bsf42012.
    ''' </summary>
    Dim strFile As String = "bsf42007"

    ''' <summary>
    ''' These are the backing fields of the read-only Moduli properties. All of them start at 0
    ''' except ModuliExt_P, which starts at 16384.
    ''' </summary>
    Dim Moduli_P As Integer = 0
    Dim ModuliExt_P As Integer = 16384
    Dim ModuliSup_P As Integer = 0
    Dim ModuliSupExt_P As Integer = 0
    Dim ModuliPtn_P As Integer = 0
    Dim ModuliPtnExt_P As Integer = 0

#End Region

#Region "Property"
    ''' <summary>
    ''' Each property only returns its field, so code outside the class can read these values but
    ''' never set them.
    ''' </summary>
    Public ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property
    Public ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property
    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property
    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property

#End Region

#Region "Option"

    Dim bAzzeraEdeb As Boolean = True
    Dim bAzzeraEcred As Boolean = True
#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is released only on an explicit Dispose (disposing True) and only if it was
        ' created. The base Dispose runs in both cases, so the inherited form always frees its own
        ' resources.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents SolnonexBarManager1 As SytaVan.NTSBarManager

    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents tlbMain As SytaVan.NTSBar

    Public WithEvents tlbNuovo As SytaVan.NTSBarButtonItem
    Public WithEvents tlbApri As SytaVan.NTSBarButtonItem
    Public WithEvents tlbSalva As SytaVan.NTSBarButtonItem
    Public WithEvents tlbRipristina As SytaVan.NTSBarButtonItem
    Public WithEvents tlbCancella As SytaVan.NTSBarButtonItem
    Public WithEvents tlbZoom As SytaVan.NTSBarButtonItem
    Public WithEvents tlbElabora As SytaVan.NTSBarButtonItem
    ''' <summary>
    ''' In edit state on an account-0 form, this button opens the credit dialog with the code-6099
    ''' credits already summed. Otherwise the amount passed is 0.
    ''' </summary>
    Public WithEvents tlbCredcompres As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStampaVideo As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStampaf24 As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStrumenti As SytaVan.NTSBarSubItem
    Public WithEvents tlbImpostaStampante As SytaVan.NTSBarMenuItem
    Public WithEvents tlbGuida As SytaVan.NTSBarButtonItem
    Public WithEvents tlbEsci As SytaVan.NTSBarButtonItem
    Public WithEvents pnTop As SytaVan.NTSGroupBox
    Public WithEvents fmTopLeft As SytaVan.NTSGroupBox
    Public WithEvents lbDestotale As SytaVan.NTSLabel
    Public WithEvents lbTotale As SytaVan.NTSLabel
    Public WithEvents edDatpag As SytaVan.NTSTextBoxData
    Public WithEvents lbDatpag As SytaVan.NTSLabel
    Public WithEvents edDatscad As SytaVan.NTSTextBoxData
    ''' <summary>
    ''' lbProgr, lbMese and lbAnno hold the key of the current form. Both New and Open fill them
    ''' from the selection dialog, and other handlers convert them back with NTSCInt when they pass
    ''' year and month to their dialogs.
    ''' </summary>
    Public WithEvents lbProgr As SytaVan.NTSLabel
    Public WithEvents lbMese As SytaVan.NTSLabel
    Public WithEvents lbDatscad As SytaVan.NTSLabel
    Public WithEvents lbAnno As SytaVan.NTSLabel
    Public WithEvents lbChiave As SytaVan.NTSLabel
    Public WithEvents fmDefinitiva As SytaVan.NTSGroupBox
    Public WithEvents ckDefinitiva As SytaVan.NTSCheckBox
    Public WithEvents fmTopRight As SytaVan.NTSGroupBox
    Public WithEvents edFirma As SytaVan.NTSTextBoxStr
    Public WithEvents lbFirma As SytaVan.NTSLabel
    ''' <summary>
    ''' tlbNuovo hides and disables edAbibon, edCabbon and edCcbon for every new form before it
    ''' applies the period checks.
    ''' </summary>
    Public WithEvents edCcbon As SytaVan.NTSTextBoxStr
    Public WithEvents edCabbon As SytaVan.NTSTextBoxNum
    Public WithEvents lbAbibon As SytaVan.NTSLabel
    Public WithEvents edAbibon As SytaVan.NTSTextBoxNum
    Public WithEvents edBanc2 As SytaVan.NTSTextBoxStr
    Public WithEvents lbCab As SytaVan.NTSLabel
    Public WithEvents edCab As SytaVan.NTSTextBoxNum
    Public WithEvents edBanc1 As SytaVan.NTSTextBoxStr
    Public WithEvents lbAbi As SytaVan.NTSLabel
    Public WithEvents edAbi As SytaVan.NTSTextBoxNum
    Public WithEvents lbDesconto As SytaVan.NTSLabel
    ''' <summary>
    ''' An account of 0 marks a form in the company's name. Tributes are imported only then, and the
    ''' import button locks this field before its dialog opens.
    ''' </summary>
    Public WithEvents edConto As SytaVan.NTSTextBoxNum
    Public WithEvents lbConto As SytaVan.NTSLabel
    Public WithEvents pnBottom As SytaVan.NTSGroupBox
    Public WithEvents tsf24 As SytaVan.NTSTabControl
    Public WithEvents SolnonexTabPage1 As SytaVan.NTSTabPage
    Public WithEvents pnCorpo1 As SytaVan.NTSGroupBox
    ''' <summary>
    ''' HScr1 and VScr1 move pnErario inside pnCorpo1. Load sets their Maximum to the size
    ''' difference between the two panels, and each scroll sets the panel's offset to minus the bar
    ''' value.
    ''' </summary>
    Public WithEvents HScr1 As SytaVan.NTSHScrollBar
    Public WithEvents VScr1 As SytaVan.NTSVScrollBar
    Public WithEvents SolnonexTabPage2 As SytaVan.NTSTabPage
End Class
