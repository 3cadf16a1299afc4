''' <summary>
''' The outputs of the slip: the PDF drawn in the layout of its period, the "F24 on line" file and
''' the remote banking (CBI) file, with the company and town data they need.
''' </summary>
Partial Public Class CLEF4GEST

#Region "Dati ditta e comuni"
    ''' <summary>Legal person flag and SIA code of the company.</summary>
    Public Sub LeggiDatiDitta(ByRef bPersonaGiuridica As Boolean, ByRef strSia As String)
        Dim dt As DataTable = oDb.LeggiTabella("SELECT az_persgiur, az_sia FROM tabanaz WHERE codditt = @p0", strDittaCorrente)
        If dt.Rows.Count = 0 Then Exit Sub
        bPersonaGiuridica = NTSCStr(dt.Rows(0)!az_persgiur) = "S"
        strSia = NTSCStr(dt.Rows(0)!az_sia)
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

#Region "Stampa e file"
    Public Function CheckTabanaz(ByVal strTipo As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function GeneraPDF(ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer, ByVal nConto As Integer, ByVal nAbi As Integer, ByVal nCab As Integer, ByVal strFileModel As String,
            ByVal strBanc1 As String, ByVal strBanc2 As String, ByVal bImpnonsol As Boolean, ByVal strCferede As String, ByVal strIderede As String, ByVal strEuff As String, ByVal strEatto As String, ByVal bErede As Boolean,
            ByVal aEtrib() As String, ByVal aErate() As String, ByVal aEanno() As String, ByVal aEdeb() As String, ByVal aEcred() As String, ByVal strEtotdeb As String, ByVal strEtotcred As String, ByVal strEsaldo As String,
            ByVal aIsede() As String, ByVal aItrib() As String, ByVal aImatr() As String, ByVal aIannoDA() As String, ByVal aIannoA() As String, ByVal aIdeb() As String, ByVal aIcred() As String, ByVal strItotdeb As String, ByVal strItotcred As String, ByVal strIsaldo As String,
            ByVal aRreg() As String, ByVal aRtrib() As String, ByVal aRrate() As String, ByVal aRanno() As String, ByVal aRdeb() As String, ByVal aRcred() As String, ByVal strRtotdeb As String, ByVal strRtotcred As String, ByVal strRsaldo As String,
            ByVal aLente() As String, ByVal bLrav() As Boolean, ByVal bLvar() As Boolean, ByVal bLacc() As Boolean, ByVal bLsaldo() As Boolean, ByVal aLimm() As String, ByVal aLtrib() As String, ByVal aLrate() As String, ByVal aLanno() As String, ByVal aLdeb() As String, ByVal aLcred() As String,
            ByVal strLtotdeb As String, ByVal strLtotcred As String, ByVal strLsaldo As String, ByVal strLdetr As String,
            ByVal aNsede() As String, ByVal aNnumpos() As String, ByVal aNcc() As String, ByVal aNnum() As String, ByVal aNcaus() As String, ByVal aNdeb() As String, ByVal aNcred() As String, ByVal strNtotdeb As String, ByVal strNtotcred As String, ByVal strNsaldo As String,
            ByVal aPente() As String, ByVal aPsede() As String, ByVal aPtrib() As String, ByVal aPpos() As String, ByVal aPannoDA() As String, ByVal aPannoA() As String, ByVal aPdeb() As String, ByVal aPcred() As String, ByVal strPtotdeb As String, ByVal strPtotcred As String, ByVal strPsaldo As String,
            ByVal strTotale As String, ByVal strFirma As String, ByVal bErede2 As Boolean, ByVal strDatpag As String, ByVal strAbi As String, ByVal strCab As String, ByVal strCcbon As String, ByVal strAbibon As String, ByVal strCabbon As String,
            ByVal nCodbanc As Integer, ByVal strIdoptrib As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function GeneraCBI(ByVal strNomeFile As String, ByVal strNomeSupporto As String, ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer, ByVal strSia As String,
            ByVal nAbibon As Integer, ByVal nCabbon As Integer, ByVal strCcbon As String, ByVal strCCNonIntestato As String, ByVal strCin As String, ByVal bErede As Boolean,
            ByVal strEtotdeb As String, ByVal strEtotcred As String, ByVal strEsaldo As String, ByVal strItotdeb As String, ByVal strItotcred As String, ByVal strIsaldo As String,
            ByVal strRtotdeb As String, ByVal strRtotcred As String, ByVal strRsaldo As String, ByVal strLtotdeb As String, ByVal strLtotcred As String, ByVal strLsaldo As String,
            ByVal strNtotdeb As String, ByVal strNtotcred As String, ByVal strNsaldo As String, ByVal strPtotdeb As String, ByVal strPtotcred As String, ByVal strPsaldo As String,
            ByVal strTotale As String, ByVal strIdoptrib As String) As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function GeneraF24(ByVal strNomeFile As String, ByVal nAnno As Integer, ByVal nMese As Integer, ByVal nNum As Integer, ByVal strModalita As String, ByVal strDatscad As String,
            ByVal strCF As String, ByVal strCognome As String, ByVal strNome As String, ByVal strSesso As String, ByVal strDataNascita As String, ByVal strComuneNascita As String, ByVal strProvinciaNascita As String,
            ByVal strComuneResidenza As String, ByVal strProvinciaResidenza As String, ByVal strCapResidenza As String, ByVal strIndirizzoResidenza As String, ByVal strTotale As String,
            ByVal strEtotdeb As String, ByVal strEtotcred As String, ByVal strItotdeb As String, ByVal strItotcred As String, ByVal strRtotdeb As String, ByVal strRtotcred As String,
            ByVal strLtotdeb As String, ByVal strLtotcred As String, ByVal strNtotdeb As String, ByVal strNtotcred As String, ByVal strPtotdeb As String, ByVal strPtotcred As String,
            ByVal strIdoptrib As String) As Boolean
        Throw New NotImplementedException()
    End Function
#End Region

End Class
