' Stand-in (outside code): the framework's base of the business entities, its event arguments,
' the call and zoom parameter objects and the application enums.

Public Class NTSEventArgs
    Inherits EventArgs
    Public Property TipoEvento As String = ""
    Public Property Message As String = ""
    Public Sub New()
    End Sub
    Public Sub New(ByVal strTipoEvento As String, ByVal strMessage As String)
        TipoEvento = strTipoEvento
        Message = strMessage
    End Sub
End Class

''' <summary>
''' Base of a business entity. ThrowRemoteEvent raises RemoteEvent; the first form still open that
''' asks IsMyThrowRemoteEvent during it handles the event.
''' </summary>
Public Class CLE__BASN
    ' The event tags the base form handles, each 10 characters long.
    Public Const EVENTO_ERRORE As String = "MSG_ERROR:"
    Public Const EVENTO_FILE As String = "SHOW_FILE:"

    Friend Shared oGestoreEvento As Object
    Friend Shared bInEvento As Boolean
    Protected oApp As CLE__APP

    Public Event RemoteEvent(ByVal sender As Object, ByRef e As NTSEventArgs)

    Public Overridable Function Init(ByVal App As CLE__APP, ByVal Script As Object, ByVal CleComm As Object, Optional ByVal strParam As String = "", Optional ByVal bRemoting As Boolean = False, Optional ByRef strRemoteServer As String = "", Optional ByRef strRemotePort As String = "") As Boolean
        oApp = App
        Return True
    End Function

    Public Sub ThrowRemoteEvent(ByVal e As NTSEventArgs)
        Dim bEra As Boolean = bInEvento
        Dim oEra As Object = oGestoreEvento
        bInEvento = True
        oGestoreEvento = Nothing
        Try
            RaiseEvent RemoteEvent(Me, e)
        Finally
            bInEvento = bEra
            oGestoreEvento = oEra
        End Try
    End Sub
End Class

''' <summary>Parameters handed by a calling program.</summary>
Public Class CLE__CLDP
    Public Property strParam As String = ""
End Class

''' <summary>Controls shared between forms; the module hands it on only.</summary>
Public Class CLE__EVNT
End Class

''' <summary>Parameters of a look-up.</summary>
Public Class CLE__PATB
    Public bVisGriglia As Boolean
    Public bTipoProposto As Boolean
    Public nMastro As Integer
    Public strTipo As String = ""
    Public strDescr As String = ""
    Public nAnno As Integer
    Public nEscomp As Integer
    Friend strProposto As String = ""
End Class

Public Class OBJ__APP
    Public Enum ENM__STATO
        Browse = 0
        Editing = 1
    End Enum
End Class
