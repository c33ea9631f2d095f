Imports System.IO

Public Class Nastaveni_COM

    Private Sub Nastaveni_COM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub COM_set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COM_set.Click
        Dim nazev_portu As String = Jmeno_portu.Text
        Dim baud_rate As String = BaudRate.Text

        ' PortName cannot change while the port is open, so close first.
        Form1.SerialPort1.Close()
        Form1.SerialPort1.PortName = nazev_portu
        ' CInt throws on non-numeric text, so the file is saved only after the port took both values.
        Form1.SerialPort1.BaudRate = CInt(baud_rate)

        Dim memory As StreamWriter = New StreamWriter("art30.dat")
        memory.WriteLine(nazev_portu)
        memory.WriteLine(baud_rate)
        memory.Close()

        Form1.SerialPort1.Close()

        Me.Hide()


    End Sub
End Class
