' Stand-in for the Windows scripting FileSystemObject (COM ProgId "Scripting.FileSystemObject"),
' which valraNo_Load makes with CreateObject. There is no drive C here, so every drive it gives
' is not ready.
Imports System.Runtime.InteropServices

Namespace Scripting

    <ComVisible(True), ProgId("Scripting.FileSystemObject")> _
    Public Class FileSystemObject

        Public Function GetDrive(ByVal DriveSpec As String) As Drive
            Return New Drive()
        End Function

    End Class

    <ComVisible(True)> _
    Public Class Drive

        Public ReadOnly Property IsReady As Boolean
            Get
                Return False
            End Get
        End Property

        ' Read only when IsReady is True.
        Public ReadOnly Property SerialNumber As Integer
            Get
                Return 0
            End Get
        End Property

    End Class

End Namespace
