''' <summary>
''' Business entity of the F24 slips (deleghe F24) of the company: numbering, reading, checks,
''' saving, deleting, imports from the VAT settlements and the withholding payments, and the
''' compensable credit. A False result that stops the form is explained by a message raised
''' through RemoteEvent.
''' </summary>
Partial Public Class CLEF4GEST
    Inherits CLE__BASN

#Region "Dichiarazioni"
    ''' <summary>
    ''' oDb runs every query of the entity. strDittaCorrente, set in Init, is the codditt filter of
    ''' the queries on per-company tables, so they return nothing useful before Init.
    ''' </summary>
    Protected oDb As New CLD__BASE
    Protected strDittaCorrente As String = ""

    ' Replace of a stored slip started by FileCancella(True) and carried out by FileAggiorna.
    Private strSostituzione As String = ""

    ' The name of the slip's account: the company itself for account 0.
    Private Const SQL_CONTO As String = "CASE WHEN tf.tf_contocli = 0 THEN az.az_ragsoc ELSE COALESCE(an.an_descr1, '') END AS an_descr1"
    ''' <summary>
    ''' The left joins keep a slip listed even without its company master or account row. Callers
    ''' append a WHERE that uses the alias tf.
    ''' </summary>
    Private Const SQL_DA_TESTF24 As String = "FROM testf24 tf LEFT JOIN tabanaz az ON az.codditt = tf.codditt LEFT JOIN anagra an ON an.codditt = tf.codditt AND an.an_conto = tf.tf_contocli "

    ''' <summary>
    ''' bNew is true while the form holds a new slip. RegistrazioneOk and ProgressivoGiaEsistente
    ''' read it, and a successful FileAggiorna sets it back to False.
    ''' </summary>
    Public bNew As Boolean = False
    Public bModuloCG As Boolean = False
    Public bModuloVE As Boolean = False
    Public strPwd As String = ""
    Public strCaption As String = ""
    ''' <summary>
    ''' These fields are filled by ImpostaBancaDitta. lAbi/lCab with strBanc1/strBanc2 describe the
    ''' proposing bank; lAbibon, lCabbon and strCcbon describe the debit account of bank nCodbanc.
    ''' </summary>
    Public lAbi As Long = 0
    Public lCab As Long = 0
    Public strBanc1 As String = ""
    Public strBanc2 As String = ""
    Public nCodbanc As Integer = 0
    Public lAbibon As Long = 0
    Public lCabbon As Long = 0
    Public strCcbon As String = ""
#End Region

#Region "Inizializzazione"
    Public Overrides Function Init(ByVal App As CLE__APP, ByVal Script As Object, ByVal CleComm As Object, Optional ByVal strParam As String = "", Optional ByVal bRemoting As Boolean = False, Optional ByRef strRemoteServer As String = "", Optional ByRef strRemotePort As String = "") As Boolean
        ' The base initialisation must succeed first. Only then is the company taken from App and
        ' the connection tested.
        If Not MyBase.Init(App, Script, CleComm, strParam, bRemoting, strRemoteServer, strRemotePort) Then Return False
        strDittaCorrente = App.Ditta
        Try
            ' The trivial query only proves the database answers. Any exception becomes an error
            ' event and Init returns False.
            oDb.Valore("SELECT 1")
            Return True
        Catch ex As Exception
            Errore("Impossibile collegarsi al database: " & ex.Message)
            Return False
        End Try
    End Function

    Protected Sub Errore(ByVal strMsg As String)
        ' Errors are raised as remote events, not thrown, so every caller must check the Boolean
        ' it gets back.
        ThrowRemoteEvent(New NTSEventArgs(EVENTO_ERRORE, strMsg))
    End Sub

    ''' <summary>Reads the company master: strCaption is the company name.</summary>
    Public Sub IntestazioneDitta()
        Dim dr As DataRow = LeggiDitta()
        ' For an unknown company strCaption keeps its previous value.
        If dr IsNot Nothing Then strCaption = NTSCStr(dr!az_ragsoc)
    End Sub

    ''' <summary>Loads the company's proposing bank (ABI/CAB) and its debit bank (TABBANC).</summary>
    Public Sub ImpostaBancaDitta()
        ' Left joins with COALESCE give empty names and zero codes when a bank or debit bank is
        ' missing. Only a missing company yields no row, and then all fields keep their previous
        ' values.
        Dim dt As DataTable = oDb.LeggiTabella("SELECT az.az_abi, az.az_cab, az.az_codbanc, COALESCE(ba.ba_descr, '') AS ba_descr, COALESCE(cb.cb_descr, '') AS cb_descr, " &
            "COALESCE(tb.tb_abi, 0) AS tb_abi, COALESCE(tb.tb_cab, 0) AS tb_cab, COALESCE(tb.tb_csbf, '') AS tb_csbf " &
            "FROM tabanaz az LEFT JOIN tababi ba ON ba.ba_abi = az.az_abi LEFT JOIN tabcab cb ON cb.cb_abi = az.az_abi AND cb.cb_cab = az.az_cab " &
            "LEFT JOIN tabbanc tb ON tb.codditt = az.codditt AND tb.tb_codbanc = az.az_codbanc WHERE az.codditt = @p0", strDittaCorrente)
        If dt.Rows.Count = 0 Then Exit Sub
        With dt.Rows(0)
            lAbi = NTSCInt(!az_abi)
            lCab = NTSCInt(!az_cab)
            strBanc1 = NTSCStr(!ba_descr)
            strBanc2 = NTSCStr(!cb_descr)
            nCodbanc = NTSCInt(!az_codbanc)
            lAbibon = NTSCInt(!tb_abi)
            lCabbon = NTSCInt(!tb_cab)
            strCcbon = NTSCStr(!tb_csbf)
        End With
    End Sub
#End Region

#Region "Numerazione"
    ''' <summary>False when the "F4" counter is behind the row progressives already stored.</summary>
    Public Function ControllaNumerazioni(ByRef nLastNum As Integer) As Boolean
        ' This is the highest row progressive already stored for the company. New rows take their
        ' progressive from the same "F4" counter.
        Dim nMax As Integer = NTSCInt(oDb.Valore("SELECT MAX(mf_progr) FROM movf24 WHERE codditt = @p0", strDittaCorrente))
        ' The counter is read with series blank and year 0. For example, counter 120 against a
        ' stored maximum of 125 returns False with nLastNum = 125.
        If LegNuma("F4", " ", 0) >= nMax Then Return True
        ' nLastNum is written only when the counter is behind.
        nLastNum = nMax
        Return False
    End Function

    Public Function LegNuma(ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer) As Long
        ' LegNuma reads the counter without changing it, unlike AggNuma.
        Return NTSCInt(oDb.Valore("SELECT nu_numero FROM tabnuma WHERE codditt = @p0 AND nu_tipo = @p1 AND nu_serie = @p2 AND nu_anno = @p3", strDittaCorrente, strTipo, strSerie, nAnno))
    End Function

    Public Function AggNuma(ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer) As Integer
        ' The upsert creates the counter at 1 on first use and otherwise adds one, returning the
        ' new value in the same statement. ON CONFLICT needs a unique constraint on these four
        ' columns.
        Return NTSCInt(oDb.Valore("INSERT INTO tabnuma (codditt, nu_tipo, nu_serie, nu_anno, nu_numero) VALUES (@p0, @p1, @p2, @p3, 1) " &
            "ON CONFLICT (codditt, nu_tipo, nu_serie, nu_anno) DO UPDATE SET nu_numero = tabnuma.nu_numero + 1 RETURNING nu_numero", strDittaCorrente, strTipo, strSerie, nAnno))
    End Function

    ''' <summary>The next free slip number of the month.</summary>
    Public Function TrovaProgr(ByVal nAnno As Integer, ByVal nMese As Integer) As Integer
        ' For example, with slips 1, 2 and 5 in the month this gives 6, and an empty month gives
        ' 1. Gaps are not reused.
        Return NTSCInt(oDb.Valore("SELECT COALESCE(MAX(tf_num), 0) + 1 FROM testf24 WHERE codditt = @p0 AND tf_anno = @p1 AND tf_mese = @p2", strDittaCorrente, nAnno, nMese))
    End Function

    Private Function EsisteDelega(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer) As Boolean
        ' True when a header row exists. The test is only whether Valore gives back something
        ' other than Nothing.
        Return oDb.Valore("SELECT 1 FROM testf24 WHERE codditt = @p0 AND tf_anno = @p1 AND tf_mese = @p2 AND tf_num = @p3", strDittaCorrente, nAnno, nMese, nNum) IsNot Nothing
    End Function

    ''' <summary>A new slip needs a free number; an opened one an existing number.</summary>
    Public Function RegistrazioneOk(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal lNum As Integer) As Boolean
        ' A new slip with a free number, or an opened slip with an existing number, gives True.
        ' The other two combinations give False.
        Return EsisteDelega(nAnno, nMese, lNum) <> bNew
    End Function

    Public Function ProgressivoGiaEsistente(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer) As Boolean
        ' This applies only to a new slip whose number is already taken. In every other case it
        ' returns False with no message.
        If Not bNew OrElse Not EsisteDelega(nAnno, nMese, nNum) Then Return False
        Errore("Esiste già una delega " & nAnno.ToString & "/" & nMese.ToString & " numero " & nNum.ToString & ": impossibile salvare.")
        Return True
    End Function

    ''' <summary>True when an earlier slip of the company is still provisional.</summary>
    Public Function DeleghePrecedentiDefinitive(ByVal nAnno As Integer, ByVal nMese As Integer) As Boolean
        ' The period is compared as one number, year × 100 + month. For example, 2013/7 becomes
        ' 201307, so every earlier month of any year counts, but slips of the same month do not.
        ' Only the oldest provisional one is read.
        Dim dt As DataTable = oDb.LeggiTabella("SELECT tf_anno, tf_mese, tf_num FROM testf24 WHERE codditt = @p0 AND tf_prodef <> 'D' AND tf_anno * 100 + tf_mese < @p1 ORDER BY tf_anno, tf_mese, tf_num LIMIT 1", strDittaCorrente, nAnno * 100 + nMese)
        If dt.Rows.Count = 0 Then Return False
        ' A True result means the slip cannot be marked definitive.
        Errore("Impossibile marcare la delega come definitiva: la delega precedente " & dt.Rows(0)!tf_anno.ToString & "/" & dt.Rows(0)!tf_mese.ToString & " numero " & dt.Rows(0)!tf_num.ToString & " è ancora provvisoria.")
        Return True
    End Function
#End Region

#Region "Lettura"
    ''' <summary>The slips of the month for the look-up list (table TESTF24).</summary>
    Public Sub ApriZoom(ByVal nAnno As Integer, ByVal nMese As Integer, ByRef ds As DataSet)
        ' The columns are number, account name (the company for account 0) and total, ordered by
        ' number.
        Dim dt As DataTable = oDb.LeggiTabella("SELECT tf.tf_num, " & SQL_CONTO & ", tf.tf_totdoc " & SQL_DA_TESTF24 &
            "WHERE tf.codditt = @p0 AND tf.tf_anno = @p1 AND tf.tf_mese = @p2 ORDER BY tf.tf_num", strDittaCorrente, nAnno, nMese)
        dt.TableName = "TESTF24"
        ' The DataSet is created when missing. Any previous TESTF24 table is removed, so each call
        ' leaves exactly one.
        If ds Is Nothing Then ds = New DataSet
        If ds.Tables.Contains("TESTF24") Then ds.Tables.Remove("TESTF24")
        ds.Tables.Add(dt)
    End Sub

    ''' <summary>Header (one row) and rows of a stored slip.</summary>
    Public Sub FileApri(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer, ByRef dt As DataTable, ByRef dt1 As DataTable)
        ' The database formats the dates as DD/MM/YYYY text, and a missing payment date becomes an
        ' empty string.
        dt = oDb.LeggiTabella("SELECT to_char(tf.tf_datscad, 'DD/MM/YYYY') AS tf_datscad, COALESCE(to_char(tf.tf_datpag, 'DD/MM/YYYY'), '') AS tf_datpag, " &
            "tf.tf_abi, tf.tf_cab, tf.tf_banc1, tf.tf_banc2, tf.tf_abibon, tf.tf_cabbon, tf.tf_ccbon, tf.tf_firma, tf.tf_codbanc, tf.tf_contocli, " &
            SQL_CONTO & ", tf.tf_cferede, tf.tf_iderede, tf.tf_prodef, tf.tf_erede, tf.tf_nonsol, tf.tf_idoptrib, tf.tf_totdoc " & SQL_DA_TESTF24 &
            "WHERE tf.codditt = @p0 AND tf.tf_anno = @p1 AND tf.tf_mese = @p2 AND tf.tf_num = @p3", strDittaCorrente, nAnno, nMese, nNum)
        ' dt1 holds the rows in the same section order used by the output files.
        dt1 = LeggiRighe(nAnno, nMese, nNum)
    End Sub

    Protected Function LeggiRighe(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer) As DataTable
        ' position(... in 'EIRLNP') orders the sections E, I, R, L, N, P, the order also used for
        ' the CBI section totals. Within a section, rows follow their line index.
        Return oDb.LeggiTabella("SELECT * FROM movf24 WHERE codditt = @p0 AND mf_anno = @p1 AND mf_mese = @p2 AND mf_num = @p3 " &
            "ORDER BY position(mf_sezione in 'EIRLNP'), mf_riga", strDittaCorrente, nAnno, nMese, nNum)
    End Function

    Private Function ProgressiviDelega(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer) As Integer()
        ' These are the progressives of the stored rows, used to find which links to release.
        Return LeggiRighe(nAnno, nMese, nNum).AsEnumerable.Select(Function(r) NTSCInt(r!mf_progr)).ToArray()
    End Function
#End Region

#Region "Validazioni"
    Public Function edCodtrib_Validated(ByVal strCodtrib As String) As Boolean
        ' An empty code is accepted. The lookup in tabtrib is not filtered by company.
        If NTSCStr(strCodtrib).Trim = "" Then Return True
        If oDb.Valore("SELECT 1 FROM tabtrib WHERE tr_codtrib = @p0", strCodtrib.Trim) IsNot Nothing Then Return True
        Errore("Codice tributo '" & strCodtrib.Trim & "' inesistente.")
        Return False
    End Function

    ''' <summary>The description the query reads into strDescr; when there is none, the error message.</summary>
    Private Function LeggiDescrizione(ByRef strDescr As String, ByVal strErrore As String, ByVal strSql As String, ParamArray aPar() As Object) As Boolean
        ' Only a null result counts as missing. A found row with an empty description still
        ' returns True.
        Dim o As Object = oDb.Valore(strSql, aPar)
        strDescr = NTSCStr(o)
        If o Is Nothing Then Errore(strErrore)
        Return o IsNot Nothing
    End Function

    Public Function edAbi_Validated(ByVal nAbi As Integer, ByRef strDescr As String) As Boolean
        strDescr = ""
        ' ABI 0 means no bank and is accepted with an empty description.
        If nAbi = 0 Then Return True
        Return LeggiDescrizione(strDescr, "Codice ABI " & nAbi.ToString & " inesistente.", "SELECT ba_descr FROM tababi WHERE ba_abi = @p0", nAbi)
    End Function

    Public Function edCab_Validated(ByVal nAbi As Integer, ByVal nCab As Integer, ByRef strDescr As String) As Boolean
        strDescr = ""
        If nCab = 0 Then Return True
        ' The CAB is looked up under the given ABI, so the same CAB under another ABI is reported
        ' as nonexistent.
        Return LeggiDescrizione(strDescr, "Codice CAB " & nCab.ToString & " inesistente per l'ABI " & nAbi.ToString & ".", "SELECT cb_descr FROM tabcab WHERE cb_abi = @p0 AND cb_cab = @p1", nAbi, nCab)
    End Function

    ''' <summary>A client account with its name, its bank and the bank names.</summary>
    Public Function edConto_Validated(ByVal nConto As Integer, ByRef strDescr As String, ByRef nAbi As Integer, ByRef nCab As Integer, ByRef strD1 As String, ByRef strD2 As String) As Boolean
        ' Account 0 is the company itself. It returns True and leaves every ByRef output
        ' unchanged.
        If nConto = 0 Then Return True
        ' an_tipo = 'C' restricts the lookup to clients, so a non-client account with that number
        ' is reported as nonexistent.
        Dim dt As DataTable = oDb.LeggiTabella("SELECT an.an_descr1, an.an_abi, an.an_cab, COALESCE(ba.ba_descr, '') AS ba_descr, COALESCE(cb.cb_descr, '') AS cb_descr " &
            "FROM anagra an LEFT JOIN tababi ba ON ba.ba_abi = an.an_abi LEFT JOIN tabcab cb ON cb.cb_abi = an.an_abi AND cb.cb_cab = an.an_cab " &
            "WHERE an.codditt = @p0 AND an.an_conto = @p1 AND an.an_tipo = 'C'", strDittaCorrente, nConto)
        If dt.Rows.Count = 0 Then
            Errore("Conto cliente " & nConto.ToString & " inesistente.")
            Return False
        End If
        With dt.Rows(0)
            strDescr = NTSCStr(!an_descr1)
            nAbi = NTSCInt(!an_abi)
            nCab = NTSCInt(!an_cab)
            strD1 = NTSCStr(!ba_descr)
            strD2 = NTSCStr(!cb_descr)
        End With
        Return True
    End Function
#End Region

#Region "Aggiornamento"
    Private Shared Function ElencoProgressivi(ByVal strId As String) As Integer()
        ' Parts that convert to 0 are dropped. For example, "12,0,37" gives {12, 37}.
        Return NTSCStr(strId).Split(","c).Select(Function(s) NTSCInt(s)).Where(Function(n) n <> 0).ToArray()
    End Function

    ''' <summary>Removes the links of the VAT settlements and withholding payments to those rows.</summary>
    Private Sub ScollegaProgressivi(ByVal aProgr() As Integer)
        ' With no progressives, both updates are skipped.
        If aProgr.Length = 0 Then Exit Sub
        ' ANY(@p1) matches any progressive in the integer array. Setting the link to 0 makes those
        ' settlements and payments free for import again.
        oDb.Esegui("UPDATE tablipe SET tb_f24progr = 0 WHERE codditt = @p0 AND tb_f24progr = ANY(@p1)", strDittaCorrente, aProgr)
        oDb.Esegui("UPDATE ritpag SET rtp_f24progr = 0 WHERE codditt = @p0 AND rtp_f24progr = ANY(@p1)", strDittaCorrente, aProgr)
    End Sub

    ''' <summary>Deletes the header; its rows go with it (ON DELETE CASCADE).</summary>
    Private Sub CancellaDelega(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer)
        ' The header is selected by its full key: company, year, month and number.
        oDb.Esegui("DELETE FROM testf24 WHERE codditt = @p0 AND tf_anno = @p1 AND tf_mese = @p2 AND tf_num = @p3", strDittaCorrente, nAnno, nMese, nNum)
    End Sub

    ''' <summary>
    ''' bPerSalva False deletes the slip and unlinks all it had linked. bPerSalva True prepares the
    ''' replace of the stored slip: FileAggiorna deletes it and unlinks the stored rows the new
    ''' version no longer holds, those of strIdDeleted among them, in the transaction that stores
    ''' the new version.
    ''' </summary>
    Public Sub FileCancella(ByVal bPerSalva As Boolean, ByVal strIdDeleted As String, ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer)
        ' Only the slip key is recorded here; the database is untouched. FileAggiorna replaces the
        ' stored slip only when its own key matches this text. strIdDeleted is not read by this
        ' method.
        If bPerSalva Then
            strSostituzione = nAnno.ToString & "/" & nMese.ToString & "/" & nNum.ToString
            Exit Sub
        End If
        ' The progressives are read before the delete, because the delete removes the rows they
        ' come from.
        oDb.IniziaTransazione()
        Try
            ScollegaProgressivi(ProgressiviDelega(nAnno, nMese, nNum))
            CancellaDelega(nAnno, nMese, nNum)
            oDb.ConfermaTransazione()
        Catch
            oDb.AnnullaTransazione()
            ' The exception is passed on to the caller, unlike most methods here, which report
            ' through Errore and return False.
            Throw
        End Try
    End Sub

    ''' <summary>One row of the slip, as it is stored.</summary>
    Private Class RigaF24
        ''' <summary>
        ''' Each field maps to the movf24 column of the same meaning in FileAggiorna's insert.
        ''' Fields a section does not use keep their empty or zero defaults.
        ''' </summary>
        Public strSezione As String
        Public nRiga As Integer
        Public nProgr As Integer
        Public strCodtrib As String = ""
        Public strRate As String = ""
        Public nAnnorif As Integer
        Public dImporto As Decimal
        Public strNote As String = ""
        Public strUfficio As String = ""
        Public strMatr As String = ""
        Public strSede As String = ""
        Public nPeriododa As Integer
        Public nPeriodoa As Integer
        Public strEnte As String = ""
        ''' <summary>
        ''' The four ICI flags default to "N" for every section other than L.
        ''' </summary>
        Public strIcirav As String = "N"
        Public strIcivar As String = "N"
        Public strIciacc As String = "N"
        Public strIcisald As String = "N"
        Public nIciimm As Integer
        Public dDetrici As Decimal
        Public strInailcc As String = ""
        Public strInailnum As String = ""
        Public strInailcaus As String = ""
    End Class

    Private Shared Function NuovaRiga(ByVal strSezione As String, ByVal i As Integer, ByVal strTrib As String, ByVal nProgr As Integer, ByVal dDeb As Decimal, ByVal dCred As Decimal, ByVal strNote As String) As RigaF24
        ' The amount is signed: debit minus credit. For example, debit 100 and credit 30 gives 70,
        ' and credit 50 alone gives -50. CampiRiga later splits the sign back into the debit and
        ' credit fields.
        Return New RigaF24 With {.strSezione = strSezione, .nRiga = i, .strCodtrib = NTSCStr(strTrib).Trim, .nProgr = nProgr, .dImporto = dDeb - dCred, .strNote = NTSCStr(strNote)}
    End Function

    ''' <summary>
    ''' Stores the slip: header and one row per filled line (tribute code not empty), each with its
    ''' progressive (a new one from the "F4" counter when it arrives as 0), and links the imported
    ''' VAT settlements and withholding payments (strEwhere) to their rows. All in one transaction.
    ''' </summary>
    Public Function FileAggiorna(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer, ByVal strDatscad As String, ByVal strDatpag As String, ByVal dTotale As Decimal,
            ByVal nAbi As Integer, ByVal nCab As Integer, ByVal strBanc1 As String, ByVal strBanc2 As String, ByVal nAbibon As Integer, ByVal nCabbon As Integer, ByVal strCcbon As String,
            ByVal strFirma As String, ByVal strNonsol As String, ByVal strErede As String, ByVal strProdef As String, ByVal nContocli As Integer, ByVal strCferede As String, ByVal strIderede As String,
            ByVal strEuff As String, ByVal strEatto As String,
            ByVal aEtrib() As String, ByVal aErate() As String, ByVal aEanno() As Integer, ByVal aEdeb() As Decimal, ByVal aEcred() As Decimal, ByVal aEprogr() As Integer, ByVal aEnote() As String,
            ByVal aIsede() As String, ByVal aItrib() As String, ByVal aImatr() As String, ByVal aIannoDA() As Integer, ByVal aIannoA() As String, ByVal aIdeb() As Decimal, ByVal aIcred() As Decimal, ByVal aIprogr() As Integer, ByVal aInote() As String,
            ByVal aRreg() As String, ByVal aRtrib() As String, ByVal aRrate() As String, ByVal aRanno() As Integer, ByVal aRdeb() As Decimal, ByVal aRcred() As Decimal, ByVal aRprogr() As Integer, ByVal aRnote() As String,
            ByVal aLente() As String, ByVal aLrav() As String, ByVal aLvar() As String, ByVal aLacc() As String, ByVal aLsaldo() As String, ByVal aLimm() As Integer, ByVal aLtrib() As String, ByVal aLrate() As String,
            ByVal aLanno() As Integer, ByVal aLdeb() As Decimal, ByVal aLcred() As Decimal, ByVal aLprogr() As Integer, ByVal aLnote() As String, ByVal dLdetr As Decimal,
            ByVal aNtrib() As String, ByVal aNsede() As String, ByVal aNnumpos() As String, ByVal aNcc() As String, ByVal aNnum() As String, ByVal aNcaus() As String, ByVal aNdeb() As Decimal, ByVal aNcred() As Decimal, ByVal aNprogr() As Integer, ByVal aNnote() As String,
            ByVal strPente As String, ByVal aPsede() As String, ByVal aPtrib() As String, ByVal aPpos() As String, ByVal aPannoDA() As Integer, ByVal aPannoA() As Integer, ByVal aPdeb() As Decimal, ByVal aPcred() As Decimal, ByVal aPprogr() As Integer, ByVal aPnote() As String,
            ByVal aEwhere() As String, ByVal nCodbanc As Integer, ByVal strIdoptrib As String) As Boolean
        Dim lstRighe As New List(Of RigaF24)
        Dim i As Integer
        ' An unparseable date becomes Date.MinValue, which the next check rejects before anything
        ' is written.
        Dim dtScad As Date = NTSCDate(strDatscad)

        If dtScad = Date.MinValue Then
            Errore("La data di scadenza '" & strDatscad & "' non è valida.")
            Return False
        End If

        ' The six E lines use the screen index i as mf_riga. Lines with an empty tribute code are
        ' skipped, so row numbers can have gaps.
        For i = 0 To 5
            If NTSCStr(aEtrib(i)).Trim <> "" Then
                Dim r As RigaF24 = NuovaRiga("E", i, aEtrib(i), aEprogr(i), aEdeb(i), aEcred(i), aEnote(i))
                r.strRate = NTSCStr(aErate(i))
                r.nAnnorif = aEanno(i)
                ' Office and act codes are one value for the whole section but are stored on each
                ' E row.
                r.strUfficio = NTSCStr(strEuff)
                r.strMatr = NTSCStr(strEatto)
                lstRighe.Add(r)
            End If
        Next
        ' The I, R and L sections each have four lines, so one loop builds all three.
        For i = 0 To 3
            If NTSCStr(aItrib(i)).Trim <> "" Then
                Dim r As RigaF24 = NuovaRiga("I", i, aItrib(i), aIprogr(i), aIdeb(i), aIcred(i), aInote(i))
                r.strSede = NTSCStr(aIsede(i))
                r.strMatr = NTSCStr(aImatr(i))
                r.nPeriododa = aIannoDA(i)
                ' The "to" period arrives as text and is converted. Here the "from" period is
                ' already an integer.
                r.nPeriodoa = NTSCInt(aIannoA(i))
                lstRighe.Add(r)
            End If
            If NTSCStr(aRtrib(i)).Trim <> "" Then
                Dim r As RigaF24 = NuovaRiga("R", i, aRtrib(i), aRprogr(i), aRdeb(i), aRcred(i), aRnote(i))
                r.strEnte = NTSCStr(aRreg(i))
                r.strRate = NTSCStr(aRrate(i))
                r.nAnnorif = aRanno(i)
                lstRighe.Add(r)
            End If
            If NTSCStr(aLtrib(i)).Trim <> "" Then
                Dim r As RigaF24 = NuovaRiga("L", i, aLtrib(i), aLprogr(i), aLdeb(i), aLcred(i), aLnote(i))
                r.strEnte = NTSCStr(aLente(i))
                r.strIcirav = NTSCStr(aLrav(i))
                r.strIcivar = NTSCStr(aLvar(i))
                r.strIciacc = NTSCStr(aLacc(i))
                r.strIcisald = NTSCStr(aLsaldo(i))
                r.nIciimm = aLimm(i)
                r.strRate = NTSCStr(aLrate(i))
                r.nAnnorif = aLanno(i)
                ' The detraction is one value for the section and is copied onto every L row.
                r.dDetrici = dLdetr
                lstRighe.Add(r)
            End If
        Next
        ' There are three INAIL lines, each storing its position number in mf_matr.
        For i = 0 To 2
            If NTSCStr(aNtrib(i)).Trim <> "" Then
                Dim r As RigaF24 = NuovaRiga("N", i, aNtrib(i), aNprogr(i), aNdeb(i), aNcred(i), aNnote(i))
                r.strSede = NTSCStr(aNsede(i))
                r.strMatr = NTSCStr(aNnumpos(i))
                r.strInailcc = NTSCStr(aNcc(i))
                r.strInailnum = NTSCStr(aNnum(i))
                r.strInailcaus = NTSCStr(aNcaus(i))
                lstRighe.Add(r)
            End If
        Next
        ' There are two lines for the other bodies. The single body code strPente is stored on
        ' both.
        For i = 0 To 1
            If NTSCStr(aPtrib(i)).Trim <> "" Then
                Dim r As RigaF24 = NuovaRiga("P", i, aPtrib(i), aPprogr(i), aPdeb(i), aPcred(i), aPnote(i))
                r.strEnte = NTSCStr(strPente)
                r.strSede = NTSCStr(aPsede(i))
                r.strMatr = NTSCStr(aPpos(i))
                r.nPeriododa = aPannoDA(i)
                r.nPeriodoa = aPannoA(i)
                lstRighe.Add(r)
            End If
        Next

        ' From here, header, rows, unlinking and linking either all happen or, on any exception,
        ' are all rolled back.
        oDb.IniziaTransazione()
        Try
            Dim aVecchi() As Integer = {}
            ' The stored slip is replaced only when FileCancella(True) recorded this exact key.
            ' Its row progressives are read before the delete so that their links can be released
            ' below.
            If strSostituzione = nAnno.ToString & "/" & nMese.ToString & "/" & nNum.ToString Then
                aVecchi = ProgressiviDelega(nAnno, nMese, nNum)
                CancellaDelega(nAnno, nMese, nNum)
            End If

            ' The payment date is stored as NULL when it is empty or invalid. The due date was
            ' validated above.
            oDb.Esegui("INSERT INTO testf24 (codditt, tf_anno, tf_mese, tf_num, tf_datscad, tf_datpag, tf_totdoc, tf_abi, tf_cab, tf_banc1, tf_banc2, tf_abibon, tf_cabbon, tf_ccbon, " &
                "tf_firma, tf_nonsol, tf_erede, tf_prodef, tf_contocli, tf_cferede, tf_iderede, tf_codbanc, tf_idoptrib) VALUES " &
                "(@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22)",
                strDittaCorrente, nAnno, nMese, nNum, dtScad, If(NTSCDate(strDatpag) = Date.MinValue, Nothing, CObj(NTSCDate(strDatpag))), dTotale,
                nAbi, nCab, NTSCStr(strBanc1), NTSCStr(strBanc2), nAbibon, nCabbon, NTSCStr(strCcbon), NTSCStr(strFirma), NTSCStr(strNonsol), NTSCStr(strErede), NTSCStr(strProdef),
                nContocli, NTSCStr(strCferede), NTSCStr(strIderede), nCodbanc, NTSCStr(strIdoptrib))

            For Each r As RigaF24 In lstRighe
                ' A row arriving with progressive 0 takes the next "F4" counter value. Other rows
                ' keep theirs, so existing links to them stay valid.
                If r.nProgr = 0 Then r.nProgr = AggNuma("F4", " ", 0)
                oDb.Esegui("INSERT INTO movf24 (codditt, mf_anno, mf_mese, mf_num, mf_sezione, mf_riga, mf_progr, mf_codtrib, mf_rate, mf_annorif, mf_importo, mf_note, " &
                    "mf_ufficio, mf_matr, mf_sede, mf_periododa, mf_periodoa, mf_ente, mf_icirav, mf_icivar, mf_iciacc, mf_icisald, mf_iciimm, mf_detrici, mf_inailcc, mf_inailnum, mf_inailcaus) VALUES " &
                    "(@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26)",
                    strDittaCorrente, nAnno, nMese, nNum, r.strSezione, r.nRiga, r.nProgr, r.strCodtrib, r.strRate, r.nAnnorif, r.dImporto, r.strNote,
                    r.strUfficio, r.strMatr, r.strSede, r.nPeriododa, r.nPeriodoa, r.strEnte, r.strIcirav, r.strIcivar, r.strIciacc, r.strIcisald, r.nIciimm, r.dDetrici,
                    r.strInailcc, r.strInailnum, r.strInailcaus)
            Next

            ' The stored rows that the new version no longer holds free what they had linked:
            ' the rows removed on screen (strIdDeleted), and the imported rows, which get their
            ' progressive here, so the screen shows 0 for them.
            ScollegaProgressivi(aVecchi.Except(lstRighe.Select(Function(x) x.nProgr)).ToArray())
            ' The marker is cleared only on success. After a failure it stays set, so saving again
            ' still replaces the stored slip.
            strSostituzione = ""

            ' The fragments select the source rows of the E lines imported from the VAT
            ' settlements (tb_lipe...) or from the withholding payments (rtp_...).
            For Each r As RigaF24 In lstRighe.Where(Function(x) x.strSezione = "E")
                ' aEwhere is indexed by the screen line, the same index as nRiga. A missing array,
                ' or one shorter than the line index, leaves the row unlinked.
                Dim strWhere As String = If(aEwhere Is Nothing OrElse r.nRiga >= aEwhere.Length, "", NTSCStr(aEwhere(r.nRiga)))
                ' The text of the fragment chooses the table, and the fragment itself is appended
                ' to the WHERE clause as received.
                If strWhere.Contains("tb_lipe") Then
                    oDb.Esegui("UPDATE tablipe SET tb_f24progr = @p0 WHERE " & strWhere, r.nProgr)
                ElseIf strWhere.Contains("rtp_") Then
                    oDb.Esegui("UPDATE ritpag SET rtp_f24progr = @p0 WHERE " & strWhere, r.nProgr)
                End If
            Next

            ' The commit is reached only when every statement above succeeded.
            oDb.ConfermaTransazione()
        Catch ex As Exception
            oDb.AnnullaTransazione()
            ' The transaction is rolled back and bNew is left as it was, so the form can retry the
            ' save.
            Errore("Errore durante il salvataggio della delega: " & ex.Message)
            Return False
        End Try
        ' The slip is now stored, so later saves from the form treat it as an existing slip.
        bNew = False
        Return True
    End Function
#End Region

#Region "Importazione tributi"
    ''' <summary>The progressive of the E row of the stored slip with that tribute code, or "".</summary>
    Public Sub RitornaProgressivo(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer, ByVal strCodtrib As String, ByRef strProgr As String)
        ' This is the first E row with that code by line index (LIMIT 1).
        strProgr = NTSCStr(oDb.Valore("SELECT mf_progr FROM movf24 WHERE codditt = @p0 AND mf_anno = @p1 AND mf_mese = @p2 AND mf_num = @p3 AND mf_sezione = 'E' AND mf_codtrib = @p4 ORDER BY mf_riga LIMIT 1",
            strDittaCorrente, nAnno, nMese, nNum, NTSCStr(strCodtrib)))
    End Sub

    ''' <summary>The VAT settlement of activity 0 (or -1) of the period, with the amount payable IMP.</summary>
    Public Sub LeggiTablipe(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal strMentri As String, ByRef dt As DataTable)
        ' Activity 0 is preferred over -1 through the descending order, and at most one row is
        ' returned. imp is debit minus credit, negative when the settlement is in credit.
        dt = oDb.LeggiTabella("SELECT tb_lipecodatti, tb_f24progr, tb_lipedebito - tb_lipecredito AS imp FROM tablipe " &
            "WHERE codditt = @p0 AND tb_lipeanno = @p1 AND tb_lipemese = @p2 AND tb_lpmentri = @p3 AND tb_lipecodatti IN (0, -1) ORDER BY tb_lipecodatti DESC LIMIT 1",
            strDittaCorrente, nAnno, nMese, NTSCStr(strMentri))
    End Sub

    ''' <summary>The slip that holds the row with that progressive.</summary>
    Public Function DatiTributo(ByVal nProgr As Integer, ByRef nDelAnno As Integer, ByRef nDelMese As Integer, ByRef nDelNum As Integer) As Boolean
        ' A progressive is expected on a single row, and only the first row found is used.
        Dim dt As DataTable = oDb.LeggiTabella("SELECT mf_anno, mf_mese, mf_num FROM movf24 WHERE codditt = @p0 AND mf_progr = @p1", strDittaCorrente, nProgr)
        If dt.Rows.Count = 0 Then Return False
        nDelAnno = NTSCInt(dt.Rows(0)!mf_anno)
        nDelMese = NTSCInt(dt.Rows(0)!mf_mese)
        nDelNum = NTSCInt(dt.Rows(0)!mf_num)
        Return True
    End Function

    ''' <summary>
    ''' The withholding payments of the month with a tribute code and not linked to a slip yet;
    ''' those linked to the progressives in strEsclusi (rows removed on screen) count as free.
    ''' </summary>
    Public Function DatiPagcomp(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal strEsclusi As String, ByRef dt As DataTable) As Boolean
        ' Rows linked to strEsclusi count as free, so a line removed on screen can be imported
        ' again before saving. With no exclusions the empty array matches nothing.
        dt = oDb.LeggiTabella("SELECT rtp_7cdtri, rtp_progr, rtp_numrata, rtp_impritenut FROM ritpag WHERE codditt = @p0 AND rtp_annopag = @p1 AND rtp_mesepag = @p2 " &
            "AND trim(rtp_7cdtri) <> '' AND (rtp_f24progr = 0 OR rtp_f24progr = ANY(@p3)) ORDER BY rtp_7cdtri, rtp_progr, rtp_numrata",
            strDittaCorrente, nAnno, nMese, ElencoProgressivi(strEsclusi))
        Return dt.Rows.Count > 0
    End Function

    ''' <summary>
    ''' Compensable VAT credit: carried from the previous year (-0.01 when its annual or December
    ''' record is missing), turned compensable in the year, used in VAT, used in F24 by the earlier
    ''' slips of the year (tribute 6099), and moved between VAT and F24.
    ''' </summary>
    Public Sub RitornaCreditoCompensabile(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer, ByRef dCrediva As Decimal, ByRef dCrednew As Decimal, ByRef dUsiva As Decimal, ByRef dUsf24 As Decimal, ByRef dCredstr As Decimal)
        ' This reads last year's record. The annual record ('A') is preferred over December
        ' through the boolean ordering, and activity 0 over -1.
        Dim o As Object = oDb.Valore("SELECT tb_lipecredcomp FROM tablipe WHERE codditt = @p0 AND tb_lipeanno = @p1 AND tb_lipecodatti IN (0, -1) " &
            "AND (tb_lpmentri = 'A' OR tb_lipemese = 12) ORDER BY tb_lpmentri = 'A' DESC, tb_lipecodatti DESC LIMIT 1", strDittaCorrente, nAnno - 1)
        ' -0.01 marks the missing previous-year record for the caller.
        dCrediva = If(o Is Nothing, -0.01D, NTSCDec(o))
        ' The sums run over all settlements of the year, every month included.
        Dim dt As DataTable = oDb.LeggiTabella("SELECT COALESCE(SUM(tb_lipecrednew), 0) AS crednew, COALESCE(SUM(tb_lipeusiva), 0) AS usiva, " &
            "COALESCE(SUM(tb_lipedaivaf24 - tb_lipedaf24iva), 0) AS credstr FROM tablipe WHERE codditt = @p0 AND tb_lipeanno = @p1 AND tb_lipecodatti IN (0, -1)", strDittaCorrente, nAnno)
        dCrednew = NTSCDec(dt.Rows(0)!crednew)
        dUsiva = NTSCDec(dt.Rows(0)!usiva)
        dCredstr = NTSCDec(dt.Rows(0)!credstr)
        ' Credit rows of tribute 6099 are summed as positive amounts. For example, rows of -200
        ' and -50 give 250. With nMese 0 every slip of the year counts; otherwise the row
        ' comparison keeps only earlier slips, so month 5 number 2 counts 4/x and 5/1 but not
        ' itself.
        dUsf24 = NTSCDec(oDb.Valore("SELECT COALESCE(SUM(-mf_importo), 0) FROM movf24 WHERE codditt = @p0 AND mf_anno = @p1 AND mf_sezione = 'E' AND mf_codtrib = '6099' " &
            "AND mf_importo < 0 AND (@p2 = 0 OR (mf_mese, mf_num) < (@p2, @p3))", strDittaCorrente, nAnno, nMese, nNum))
    End Sub
#End Region

End Class
