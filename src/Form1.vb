Option Strict On

''' <summary>
''' strNames(5) gives six slots, 0 through 5. Only slots 0 to 4 are ever filled or shown, so slot 5
''' stays Nothing.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'A one dimensional array can also be declared with a constant subscript
    Private strNames(5) As String

    ''' <summary>
    ''' Windows Forms needs the single-threaded apartment that STAThread sets on this entry point.
    ''' </summary>
    <STAThread()> Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Private Sub btnMen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMen.Click
        strNames(0) = "George Washington"
        strNames(1) = "Abraham Lincoln"
        strNames(2) = "Franklin Roosevelt"
        strNames(3) = "Harry Truman"
        strNames(4) = "John Kennedy"
    End Sub

    Private Sub btnWomen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWomen.Click
        strNames(0) = "Martha Washington"
        strNames(1) = "Mary Lincoln"
        strNames(2) = "Elanore Roosevelt"
        strNames(3) = "Bess Truman"
        strNames(4) = "Jaqueline Kennedy"
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        strNames(0) = ""
        strNames(1) = ""
        strNames(2) = ""
        strNames(3) = ""
        strNames(4) = ""
    End Sub

    ''' <summary>
    ''' The &amp; operator treats Nothing as an empty string, so showing the list before filling it
    ''' prints five blank lines without an error.
    ''' </summary>
    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        'Clear the main text box
        txtOut.Clear()

        'Display the contents of the array in the text box
        txtOut.AppendText(strNames(0) & ControlChars.CrLf)
        txtOut.AppendText(strNames(1) & ControlChars.CrLf)
        txtOut.AppendText(strNames(2) & ControlChars.CrLf)
        txtOut.AppendText(strNames(3) & ControlChars.CrLf)
        txtOut.AppendText(strNames(4) & ControlChars.CrLf)
    End Sub

End Class
