''' <summary>The look-ups (tlbZoom and FRMF4DF24's F5) and the help.</summary>
Public Class ZoomTest

    ''' <summary>Chooses in the open pick list the row with that code; returns the codes listed.</summary>
    Private Shared Function Scegli(ByVal strCodice As String) As List(Of String)
        ' Every code in the first column is collected, and the row matching strCodice is made
        ' current before cmdSeleziona is clicked. If no row matches, whichever row is already
        ' current is selected.
        Dim lstCodici As New List(Of String)
        AlDialogo(Of FRMZOOM)(Sub(z)
                                  For Each r As DataGridViewRow In z.grZoom.Rows
                                      lstCodici.Add(NTSCStr(r.Cells(0).Value))
                                      If NTSCStr(r.Cells(0).Value) = strCodice Then z.grZoom.CurrentCell = r.Cells(0)
                                  Next
                                  z.cmdSeleziona.PerformClick()
                              End Sub)
        Return lstCodici
    End Function

    Private Shared Function NuovaDelega() As FRMF4GEST
        Dim frm = ApriSchermo()
        Nuova(frm, 2026, 12)
        Return frm
    End Function

    <Fact>
    Public Sub Zoom_ContiClienti()
        DatiBase()
        Using frm = NuovaDelega()
            ' Focus decides which look-up tlbZoom opens. Here the customer list shows only 501,
            ' and choosing it fills the description and the ABI taken from that customer.
            frm.edConto.Focus()
            Dim lstCodici = Scegli("501")
            frm.tlbZoom.PerformClick()
            Assert.Equal({"501"}, lstCodici)
            Assert.Equal("501", frm.edConto.Text)
            Assert.Equal("CLIENTE UNO", frm.lbDesconto.Text)
            Assert.Equal("2008", frm.edAbi.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Zoom_CabDellAbiESenzaAbiRifiutato()
        DatiBase()
        Using frm = NuovaDelega()
            frm.edCab.Focus()
            Dim lstCodici = Scegli("1600")
            ' The CAB list holds only 1600, the branch under the slip's ABI. The "0" typed before
            ' the click is overwritten by the choice.
            frm.edCab.Text = "0"
            frm.tlbZoom.PerformClick()
            Assert.Equal({"1600"}, lstCodici)
            Assert.Equal("1600", frm.edCab.Text)
            Assert.Equal("FILIALE A", frm.edBanc2.Text)
            Assert.True(NessunaAttesa())

            ' With ABI 0 the CAB look-up is refused with a message, so the queued cancel handler
            ' is left over, which NessunaAttesa reports.
            frm.edAbi.Text = "0"
            frm.edCab.Focus()
            AlDialogo(Of FRMZOOM)(Sub(z) z.cmdAnnulla.PerformClick())
            frm.tlbZoom.PerformClick()
            Assert.False(NessunaAttesa())
            Assert.Contains("Indicare il codice Abi", App(frm).Info.Single())
        End Using
    End Sub

    <Fact>
    Public Sub Zoom_TributiDellaSezioneAnnullatoLasciaLaRiga()
        DatiBase()
        Using frm = NuovaDelega()
            frm.edItrib0.Focus()
            Dim lstCodici = Scegli("DM10")
            frm.tlbZoom.PerformClick()
            Assert.Equal({"DM10"}, lstCodici)
            Assert.Equal("DM10", frm.edItrib0.Text)
            ' Choosing a tribute also numbers the row, here as 1.
            Assert.Equal("1", frm.lbIprogr0.Text)
            Digita(frm.edIdeb0, "250")
            frm.edItrib0.Focus()
            ' A cancelled look-up leaves the row's tribute and its 250 debit untouched.
            AlDialogo(Of FRMZOOM)(Sub(z) z.cmdAnnulla.PerformClick())
            frm.tlbZoom.PerformClick()
            Assert.True(NessunaAttesa())
            Assert.Equal("DM10", frm.edItrib0.Text)
            Assert.Equal(250D, NTSCDec(frm.edIdeb0.Text))
            ' The P section is on tab page 2, which must be showing before its field can take
            ' focus.
            frm.tsf24.SelectedTabPageIndex = 2
            frm.edPtrib0.Focus()
            lstCodici = Scegli("CM10")
            frm.tlbZoom.PerformClick()
            Assert.Equal({"CM10"}, lstCodici)
            Assert.Equal("CM10", frm.edPtrib0.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Zoom_StandardDellaTabellaDelCampo()
        DatiBase()
        Using frm = NuovaDelega()
            frm.edAbi.Focus()
            Dim lstCodici = Scegli("2008")
            frm.tlbZoom.PerformClick()
            ' The ABI field uses the standard look-up of its table, which lists both banks. The
            ' choice fills the bank name and resets CAB to 0.
            Assert.Equal({"2008", "3069"}, lstCodici)
            Assert.Equal("2008", frm.edAbi.Text)
            Assert.Equal("BANCA DUE", frm.edBanc1.Text)
            Assert.Equal("0", frm.edCab.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Zoom_ComuniNeiDatiDelFileF24AnnullatoNonCopiaIlPrecedente()
        DatiBase()
        Using frm = ApriSchermo()
            ' FRMF4DF24 is built, initialised and shown by hand, with DoEvents letting it finish
            ' showing, so its Zoom can be called directly.
            Using df As FRMF4DF24 = frm.NTSNewFormModal("FRMF4DF24")
                df.Init(frm.oMenu, Nothing, DITTA, Nothing)
                df.InitEntity(frm.oCleGest)
                df.Show()
                Application.DoEvents()
                df.edComuneNascita.Focus()
                Scegli("F205")
                df.Zoom()
                Assert.Equal("MILANO", df.edComuneNascita.Text)
                df.edComuneResidenza.Focus()
                ' Cancelling the residence look-up leaves the field empty instead of copying the
                ' birth town. Choosing F205 afterwards fills the town, province and postal code
                ' together.
                AlDialogo(Of FRMZOOM)(Sub(z) z.cmdAnnulla.PerformClick())
                df.Zoom()
                Assert.True(NessunaAttesa())
                Assert.Equal("", df.edComuneResidenza.Text)
                Scegli("F205")
                df.Zoom()
                Assert.Equal("MILANO", df.edComuneResidenza.Text)
                Assert.Equal("MI", df.edProvinciaResidenza.Text)
                Assert.Equal("20121", df.edCapResidenza.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Guida_MostraLArgomentoDelloSchermo()
        DatiBase()
        Using frm = NuovaDelega()
            frm.edEtrib0.Focus()
            ' Help reports the screen's topic as a single information message and leaves the
            ' focused row empty.
            frm.tlbGuida.PerformClick()
            Application.DoEvents()
            Assert.Contains("FRMF4GEST", App(frm).Info.Single())
            Assert.Equal("", frm.edEtrib0.Text)
        End Using
    End Sub

End Class
