''' <summary>
''' On load, applies the port name and baud rate stored in the first two lines of art30.dat to
''' SerialPort1, or opens Nastaveni_COM when that file is absent.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If System.IO.File.Exists("art30.dat") Then
            Dim memory As String() = System.IO.File.ReadAllLines("art30.dat")
            SerialPort1.PortName = memory(0)
            SerialPort1.BaudRate = CInt(memory(1))
        Else
            Nastaveni_COM.Show()
        End If
    End Sub
End Class
