''' <summary>
''' Opens the screen on fresh data and checks its starting state: the company in title and caption,
''' only New and Open enabled, header panel hidden, the company's ABI and account loaded, and no
''' error.
''' </summary>
Public Class AvvioTest
    <Fact>
    Public Sub Avvio_SchermoDellaDittaNelloStatoIniziale()
        DatiBase()
        Using frm = ApriSchermo()
            Assert.Contains(DITTA, frm.Text)
            Assert.Equal("DITTA DI PROVA SPA", frm.oCleGest.strCaption)
            Assert.True(frm.tlbNuovo.Enabled)
            Assert.True(frm.tlbApri.Enabled)
            Assert.False(frm.tlbSalva.Enabled)
            Assert.False(frm.tlbCancella.Enabled)
            Assert.False(frm.pnTop.Visible)
            Assert.Equal(3069L, frm.oCleGest.lAbi)
            Assert.Equal("000000001234", frm.oCleGest.strCcbon)
            Assert.Empty(App(frm).Errori)
        End Using
    End Sub
End Class
