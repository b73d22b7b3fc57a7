Imports System.Net.Sockets

''' <summary>
''' One remote monitor connected to the main form's listener. It is read-only: it is only sent
''' the live line, Gs_Wireless_Out.
''' </summary>
Public Class ConnectedClient
    Private ReadOnly mClient As TcpClient

    Public Sub New(ByVal client As TcpClient)
        mClient = client
        mClient.SendTimeout = 500
    End Sub

    ''' <summary>
    ''' Sends one line as ASCII. Returns False once the client is gone, so the caller can drop it.
    ''' </summary>
    Public Function SendMessage(ByVal sMsg As String) As Boolean
        Try
            Dim b() As Byte = System.Text.Encoding.ASCII.GetBytes(sMsg)
            mClient.GetStream().Write(b, 0, b.Length)
            Return True
        Catch ex As Exception
            mClient.Close()
            Return False
        End Try
    End Function
End Class
