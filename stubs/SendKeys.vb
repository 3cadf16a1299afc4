' Stand-in (outside code): SendKeys.SendWait of System.Windows.Forms for the module's code, which
' finds this class in its own namespace before the imported one. Mono on X11 sends a key in braces
' such as {F1} as another key ("p"), so such a key goes to the own key handling of the active form
' (without a window manager, the form that holds the focus), the path of a pressed key; any other
' text goes to the real SendKeys.

Public Class SendKeys
    Public Shared Sub SendWait(ByVal strKeys As String)
        Dim tasto As Keys
        Dim frm As FRM__CHIL = TryCast(If(Form.ActiveForm, Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.ContainsFocus)), FRM__CHIL)
        If frm IsNot Nothing AndAlso strKeys.StartsWith("{") AndAlso strKeys.EndsWith("}") AndAlso [Enum].TryParse(strKeys.Trim("{"c, "}"c), True, tasto) Then
            frm.TastoInviato(tasto)
        Else
            System.Windows.Forms.SendKeys.SendWait(strKeys)
        End If
    End Sub
End Class
