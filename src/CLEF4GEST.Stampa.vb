''' <summary>
''' The outputs of the slip: the PDF drawn in the layout of its period, the "F24 on line" file and
''' the remote banking (CBI) file, with the company and town data they need.
''' </summary>
Partial Public Class CLEF4GEST

#Region "Dati ditta e comuni"
    ''' <summary>Legal person flag and SIA code of the company.</summary>
    Public Sub LeggiDatiDitta(ByRef bPersonaGiuridica As Boolean, ByRef strSia As String)
        Dim dr As DataRow = LeggiDitta()
        If dr Is Nothing Then Exit Sub
        bPersonaGiuridica = NTSCStr(dr!az_persgiur) = "S"
        strSia = NTSCStr(dr!az_sia)
    End Sub

    Public Function RitornaDatiComune(ByVal strCodice As String, ByRef strComune As String, ByRef strProvincia As String, ByRef strCAP As String) As Boolean
        Dim dt As DataTable = oDb.LeggiTabella("SELECT co_descr, co_prov, co_cap FROM tabcomu WHERE co_codice = @p0", NTSCStr(strCodice).Trim)
        If dt.Rows.Count = 0 Then Return False
        strComune = NTSCStr(dt.Rows(0)!co_descr)
        strProvincia = NTSCStr(dt.Rows(0)!co_prov)
        strCAP = NTSCStr(dt.Rows(0)!co_cap)
        Return True
    End Function
#End Region


#Region "Controlli e campi dei file"
    ''' <summary>The company master.</summary>
    Private Function LeggiDitta() As DataRow
        Dim dt As DataTable = oDb.LeggiTabella("SELECT * FROM tabanaz WHERE codditt = @p0", strDittaCorrente)
        If dt.Rows.Count = 0 Then Return Nothing
        Return dt.Rows(0)
    End Function

    ''' <summary>The company master holds what the file of that type (CBI or F24) needs.</summary>
    Public Function CheckTabanaz(ByVal strTipo As String) As Boolean
        Dim dr As DataRow = LeggiDitta()
        Dim lstMancanti As New List(Of String)
        If dr Is Nothing Then
            Errore("Ditta " & strDittaCorrente & " inesistente in anagrafica ditte.")
            Return False
        End If
        If NTSCStr(dr!az_ragsoc).Trim = "" Then lstMancanti.Add("ragione sociale")
        If NTSCStr(dr!az_codfis).Trim = "" Then lstMancanti.Add("codice fiscale")
        If strTipo = "F24" Then
            If NTSCStr(dr!az_indir).Trim = "" Then lstMancanti.Add("indirizzo")
            If NTSCStr(dr!az_comune).Trim = "" Then lstMancanti.Add("comune")
            If NTSCStr(dr!az_prov).Trim = "" Then lstMancanti.Add("provincia")
            If NTSCStr(dr!az_cap).Trim = "" Then lstMancanti.Add("C.A.P.")
        End If
        If lstMancanti.Count = 0 Then Return True
        Errore("Impossibile generare il file " & strTipo & ": nell'anagrafica della ditta mancano " & String.Join(", ", lstMancanti) & ".")
        Return False
    End Function

    ''' <summary>Text field: left aligned, cut or filled with blanks to nLen.</summary>
    Private Shared Function Alfa(ByVal o As Object, ByVal nLen As Integer) As String
        Dim str As String = NTSCStr(o).Trim.ToUpper
        Return If(str.Length > nLen, str.Substring(0, nLen), str.PadRight(nLen))
    End Function

    ''' <summary>Numeric field: right aligned, filled with zeros; amounts in cents.</summary>
    Private Shared Function Cifre(ByVal n As Decimal, ByVal nLen As Integer) As String
        Dim str As String = Math.Abs(Math.Round(n, 0)).ToString("0")
        Return If(str.Length > nLen, str.Substring(str.Length - nLen), str.PadLeft(nLen, "0"c))
    End Function

    Private Shared Function Centesimi(ByVal o As Object, ByVal nLen As Integer) As String
        Return Cifre(NTSCDec(o) * 100, nLen)
    End Function

    Private Shared Function DataGGMMAAAA(ByVal o As Object) As String
        Dim dt As Date = NTSCDate(o)
        Return If(dt = Date.MinValue, Space(8), dt.ToString("ddMMyyyy"))
    End Function

    ''' <summary>The fields of a stored row in the files: code, body/office, reference and periods.</summary>
    Private Shared Function CampiRiga(ByVal r As DataRow) As String
        Dim strEnte As String = NTSCStr(r!mf_ente)
        Dim strRif As String = NTSCStr(r!mf_rate)
        Select Case NTSCStr(r!mf_sezione)
            Case "E"
                strEnte = NTSCStr(r!mf_ufficio)
                strRif = NTSCStr(r!mf_matr)
            Case "I"
                strEnte = NTSCStr(r!mf_sede)
                strRif = NTSCStr(r!mf_matr)
            Case "N"
                strEnte = NTSCStr(r!mf_sede)
                strRif = NTSCStr(r!mf_matr) & NTSCStr(r!mf_inailcc) & NTSCStr(r!mf_inailnum) & NTSCStr(r!mf_inailcaus)
            Case "P"
                strRif = NTSCStr(r!mf_sede) & NTSCStr(r!mf_matr)
        End Select
        Dim nDa As Integer = If(NTSCInt(r!mf_periododa) <> 0, NTSCInt(r!mf_periododa), NTSCInt(r!mf_annorif))
        Return Alfa(r!mf_sezione, 1) & Cifre(NTSCInt(r!mf_riga), 2) & Alfa(r!mf_codtrib, 6) & Alfa(strEnte, 6) & Alfa(strRif, 20) &
            Cifre(nDa, 6) & Cifre(NTSCInt(r!mf_periodoa), 6) & Centesimi(Math.Max(0D, NTSCDec(r!mf_importo)), 15) & Centesimi(Math.Max(0D, -NTSCDec(r!mf_importo)), 15)
    End Function
#End Region

#Region "File F24 on line"
    ''' <summary>
    ''' Writes the "F24 on line" file of the stored slip. Records of 200 characters, one a line:
    '''   A  "A", mode (1), company codice fiscale (16), company name (40), year (4), month (2),
    '''      number (9), due date ddmmyyyy (8), operation identifier (18);
    '''   M  "M", contributor codice fiscale (16), surname or company name (40), name (20), sex (1),
    '''      birth date ddmmyyyy (8), birth town (40), birth province (2);
    '''   N  "N", residence town (40), province (2), postcode (5), address (40);
    '''   V  "V", one a row: section (1), row (2), tribute (6), office/body (6), reference (20),
    '''      year or period from (6), period to (6), debit (15), credit (15);
    '''   Z  "Z", debit (15) and credit (15) of the sections E, I, R, L, N, P, slip total (15).
    ''' Amounts are in cents, numbers right aligned with zeros, texts left aligned with blanks.
    ''' The contributor is the company itself unless its signatory data are given (legal person).
    ''' </summary>
    Public Function GeneraF24(ByVal strNomeFile As String, ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer, ByVal strModalita As String, ByVal strDatscad As String,
            ByVal strCF As String, ByVal strCognome As String, ByVal strNome As String, ByVal strSesso As String, ByVal strDataNascita As String, ByVal strComuneNascita As String, ByVal strProvinciaNascita As String,
            ByVal strComuneResidenza As String, ByVal strProvinciaResidenza As String, ByVal strCapResidenza As String, ByVal strIndirizzoResidenza As String, ByVal strTotale As String,
            ByVal strEtotdeb As String, ByVal strEtotcred As String, ByVal strItotdeb As String, ByVal strItotcred As String, ByVal strRtotdeb As String, ByVal strRtotcred As String,
            ByVal strLtotdeb As String, ByVal strLtotcred As String, ByVal strNtotdeb As String, ByVal strNtotcred As String, ByVal strPtotdeb As String, ByVal strPtotcred As String,
            ByVal strIdoptrib As String) As Boolean
        Try
            Dim dr As DataRow = LeggiDitta()
            Dim lstRecord As New List(Of String)
            lstRecord.Add("A" & Alfa(strModalita, 1) & Alfa(dr!az_codfis, 16) & Alfa(dr!az_ragsoc, 40) & Cifre(nAnno, 4) & Cifre(nMese, 2) & Cifre(nNum, 9) & DataGGMMAAAA(strDatscad) & Alfa(strIdoptrib, 18))
            If NTSCStr(strCF).Trim <> "" Then
                lstRecord.Add("M" & Alfa(strCF, 16) & Alfa(strCognome, 40) & Alfa(strNome, 20) & Alfa(strSesso, 1) & DataGGMMAAAA(strDataNascita) & Alfa(strComuneNascita, 40) & Alfa(strProvinciaNascita, 2))
                lstRecord.Add("N" & Alfa(strComuneResidenza, 40) & Alfa(strProvinciaResidenza, 2) & Alfa(strCapResidenza, 5) & Alfa(strIndirizzoResidenza, 40))
            Else
                lstRecord.Add("M" & Alfa(dr!az_codfis, 16) & Alfa(dr!az_ragsoc, 40) & Alfa("", 20) & Alfa("", 1) & Space(8) & Alfa("", 40) & Alfa("", 2))
                lstRecord.Add("N" & Alfa(dr!az_comune, 40) & Alfa(dr!az_prov, 2) & Alfa(dr!az_cap, 5) & Alfa(dr!az_indir, 40))
            End If
            For Each r As DataRow In LeggiRighe(nAnno, nMese, nNum).Rows
                lstRecord.Add("V" & CampiRiga(r))
            Next
            lstRecord.Add("Z" & String.Concat({strEtotdeb, strEtotcred, strItotdeb, strItotcred, strRtotdeb, strRtotcred, strLtotdeb, strLtotcred, strNtotdeb, strNtotcred, strPtotdeb, strPtotcred, strTotale}.Select(Function(x) Centesimi(x, 15))))
            IO.File.WriteAllLines(strNomeFile, lstRecord.Select(Function(x) x.PadRight(200)), Text.Encoding.ASCII)
            Return True
        Catch ex As Exception
            Errore("Errore nella generazione del file F24 '" & strNomeFile & "': " & ex.Message)
            Return False
        End Try
    End Function
#End Region

#Region "File CBI"
    ''' <summary>
    ''' Writes the remote banking (CBI) file of the stored slip. Records of 120 characters, one a line:
    '''   " PC" SIA (5), debit ABI (5), CAB (5), account (12), CIN (1), account not in the payer's
    '''       name S/N (1), file name (20), creation date ddmmyy (6), company codice fiscale (16),
    '''       company name (40);
    '''   " 10" one a row: progressive (7), then the row as in the F24 file: section (1), row (2),
    '''       tribute (6), office/body (6), reference (20), year or period from (6), period to (6),
    '''       debit (15), credit (15);
    '''   " 40" one a section: section (1), debit (15), credit (15), balance (15);
    '''   " EF" SIA (5), file name (20), year (4), month (2), number (9), rows (7), total (15),
    '''       operation identifier (18).
    ''' Amounts are in cents, numbers right aligned with zeros, texts left aligned with blanks.
    ''' </summary>
    Public Function GeneraCBI(ByVal strNomeFile As String, ByVal strNomeSupporto As String, ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer, ByVal strSia As String,
            ByVal nAbibon As Integer, ByVal nCabbon As Integer, ByVal strCcbon As String, ByVal strCCNonIntestato As String, ByVal strCin As String, ByVal bErede As Boolean,
            ByVal strEtotdeb As String, ByVal strEtotcred As String, ByVal strEsaldo As String, ByVal strItotdeb As String, ByVal strItotcred As String, ByVal strIsaldo As String,
            ByVal strRtotdeb As String, ByVal strRtotcred As String, ByVal strRsaldo As String, ByVal strLtotdeb As String, ByVal strLtotcred As String, ByVal strLsaldo As String,
            ByVal strNtotdeb As String, ByVal strNtotcred As String, ByVal strNsaldo As String, ByVal strPtotdeb As String, ByVal strPtotcred As String, ByVal strPsaldo As String,
            ByVal strTotale As String, ByVal strIdoptrib As String) As Boolean
        Try
            Dim dr As DataRow = LeggiDitta()
            Dim lstRecord As New List(Of String)
            Dim dtRighe As DataTable = LeggiRighe(nAnno, nMese, nNum)
            lstRecord.Add(" PC" & Alfa(strSia, 5) & Cifre(nAbibon, 5) & Cifre(nCabbon, 5) & Alfa(strCcbon, 12) & Alfa(strCin, 1) & Alfa(strCCNonIntestato, 1) &
                Alfa(strNomeSupporto, 20) & Date.Today.ToString("ddMMyy") & Alfa(dr!az_codfis, 16) & Alfa(dr!az_ragsoc, 40))
            For Each r As DataRow In dtRighe.Rows
                lstRecord.Add(" 10" & Cifre(NTSCInt(r!mf_progr), 7) & CampiRiga(r))
            Next
            Dim aSezioni(,) As String = {{"E", strEtotdeb, strEtotcred, strEsaldo}, {"I", strItotdeb, strItotcred, strIsaldo}, {"R", strRtotdeb, strRtotcred, strRsaldo},
                                         {"L", strLtotdeb, strLtotcred, strLsaldo}, {"N", strNtotdeb, strNtotcred, strNsaldo}, {"P", strPtotdeb, strPtotcred, strPsaldo}}
            For i As Integer = 0 To 5
                lstRecord.Add(" 40" & aSezioni(i, 0) & Centesimi(aSezioni(i, 1), 15) & Centesimi(aSezioni(i, 2), 15) & Centesimi(aSezioni(i, 3), 15))
            Next
            lstRecord.Add(" EF" & Alfa(strSia, 5) & Alfa(strNomeSupporto, 20) & Cifre(nAnno, 4) & Cifre(nMese, 2) & Cifre(nNum, 9) & Cifre(dtRighe.Rows.Count, 7) & Centesimi(strTotale, 15) & Alfa(strIdoptrib, 18))
            IO.File.WriteAllLines(strNomeFile, lstRecord.Select(Function(x) x.PadRight(120)), Text.Encoding.ASCII)
            Return True
        Catch ex As Exception
            Errore("Errore nella generazione del file CBI '" & strNomeFile & "': " & ex.Message)
            Return False
        End Try
    End Function
#End Region

End Class
