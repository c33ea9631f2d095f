' Each test runs in a fresh working directory, where art30.dat is kept,
' with fresh default instances of the program's forms.
Public Class JobsTests
    Implements System.IDisposable

    Private ReadOnly start As String = Directory.GetCurrentDirectory()
    ''' <summary>
    ''' A random temp folder gives each test an empty working directory, so an art30.dat written by
    ''' one test cannot leak into another.
    ''' </summary>
    Private ReadOnly work As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Public Sub New()
        Directory.SetCurrentDirectory(work)
    End Sub

    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' Clearing both default instances makes the next test's first access create new forms
        ' instead of reusing shown ones.
        My.Forms.Nastaveni_COM = Nothing
        My.Forms.Form1 = Nothing
        ' The test leaves work before deleting it, since Windows can refuse to delete a process's
        ' current directory.
        Directory.SetCurrentDirectory(start)
        Directory.Delete(work, True)
    End Sub

    <Fact>
    Public Sub FirstStartShowsTheSettingDialog()
        My.Forms.Form1.Show()
        ' The work folder starts empty, so Form1's Load finds no art30.dat and shows the dialog.
        Assert.True(My.Forms.Nastaveni_COM.Visible)
    End Sub

    <Fact>
    Public Sub SetComSavesAndAppliesThePort()
        My.Forms.Nastaveni_COM.Show()
        My.Forms.Nastaveni_COM.Jmeno_portu.Text = "COM5"
        My.Forms.Nastaveni_COM.BaudRate.Text = "19200"
        ' PerformClick runs COM_set's click handler. The test expects it to save name then baud as
        ' two lines, apply both to Form1's port and hide the dialog.
        My.Forms.Nastaveni_COM.COM_set.PerformClick()
        Assert.Equal(New String() {"COM5", "19200"}, File.ReadAllLines("art30.dat"))
        Assert.Equal("COM5", My.Forms.Form1.SerialPort1.PortName)
        Assert.Equal(19200, My.Forms.Form1.SerialPort1.BaudRate)
        Assert.False(My.Forms.Nastaveni_COM.Visible)
    End Sub

    <Fact>
    Public Sub LaterStartUsesTheSavedPort()
        ' The file must exist before Show, because Load reads it only when the form first loads.
        File.WriteAllLines("art30.dat", New String() {"COM7", "9600"})
        My.Forms.Form1.Show()
        Assert.Equal("COM7", My.Forms.Form1.SerialPort1.PortName)
        Assert.Equal(9600, My.Forms.Form1.SerialPort1.BaudRate)
        Assert.False(My.Forms.Nastaveni_COM.Visible)
    End Sub

    <Fact>
    Public Sub NonNumericBaudRateSavesNothing()
        My.Forms.Nastaveni_COM.Show()
        My.Forms.Nastaveni_COM.BaudRate.Text = "abc"
        ' "abc" fails the integer conversion, and the file check shows nothing was written first.
        ' The retry with 4800 shows the dialog still saves afterwards.
        Assert.Throws(Of System.InvalidCastException)(Sub() My.Forms.Nastaveni_COM.COM_set.PerformClick())
        Assert.False(File.Exists("art30.dat"))
        My.Forms.Nastaveni_COM.BaudRate.Text = "4800"
        My.Forms.Nastaveni_COM.COM_set.PerformClick()
        Assert.True(File.Exists("art30.dat"))
    End Sub
End Class
