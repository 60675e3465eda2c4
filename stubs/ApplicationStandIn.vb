' Stand-in for PCDLRN.exe's Application (PCDLRN.exe and COM are not on this machine), compiled into
' the tests of 002_PCDConnectNS. A RealProxy over PCDLRN.Application that keeps the Visible state it
' is given; any other member throws NotSupportedException.
Public Class ApplicationStandIn
    Inherits RealProxy

    Private _Visible As Boolean

    Private Sub New()
        MyBase.New(GetType(PCDLRN.Application))
    End Sub

    Public Shared Function Create() As PCDLRN.Application
        Return CType(New ApplicationStandIn().GetTransparentProxy(), PCDLRN.Application)
    End Function

    Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
        Dim methodCall As IMethodCallMessage = CType(msg, IMethodCallMessage)
        Select Case methodCall.MethodName
            Case "get_Visible"
                Return New ReturnMessage(_Visible, Nothing, 0, methodCall.LogicalCallContext, methodCall)
            Case "set_Visible"
                _Visible = CBool(methodCall.InArgs(0))
                Return New ReturnMessage(Nothing, Nothing, 0, methodCall.LogicalCallContext, methodCall)
        End Select
        Return New ReturnMessage(New NotSupportedException(methodCall.MethodName), methodCall)
    End Function

End Class
