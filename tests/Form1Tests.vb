Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

' The jobs of Form1, run on a shown window: PerformClick does nothing on a form that is not shown.
Public Class Form1Tests

    Private Shared Sub Calcola(form As Form1, n As String)
        form.Controls("TNumero").Text = n
        CType(form.Controls("BCalcola"), Button).PerformClick()
    End Sub

    Private Shared Function Listed(form As Form1) As String()
        Return CType(form.Controls("ListFibo"), ListBox).Items.Cast(Of Object).Select(Function(i) CStr(i)).ToArray()
    End Function

    <Fact>
    Public Sub CalcolaListsTheFirstNNumbersTheLastAndTheGoldenRatio()
        Using form As New Form1()
            form.Show()
            Calcola(form, "10")
            Assert.Equal({"0", "1", "1", "2", "3", "5", "8", "13", "21", "34"}, Listed(form))
            Assert.Equal("34", form.Controls("TNumeroFinale").Text)
            Assert.Equal(CStr(34 / 21), form.Controls("TSezioneAurea").Text)

            ' A new N replaces the list; the 50th term no longer fits an Integer.
            Calcola(form, "50")
            Assert.Equal(50, Listed(form).Length)
            Assert.Equal("7778742049", form.Controls("TNumeroFinale").Text)

            ' N = 1 lists 0 alone; N = 2 ends with 1, and two terms give no ratio yet.
            Calcola(form, "1")
            Assert.Equal({"0"}, Listed(form))
            Calcola(form, "2")
            Assert.Equal("1", form.Controls("TNumeroFinale").Text)
            Assert.Equal("", form.Controls("TSezioneAurea").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AzzeraClearsNTheResultsAndTheList()
        Using form As New Form1()
            form.Show()
            Calcola(form, "10")
            CType(form.Controls("BAzzera"), Button).PerformClick()
            Assert.Equal("", form.Controls("TNumero").Text)
            Assert.Equal("", form.Controls("TNumeroFinale").Text)
            Assert.Equal("", form.Controls("TSezioneAurea").Text)
            Assert.Empty(Listed(form))
        End Using
    End Sub

    ' The key as TNumero takes it after its KeyPress handlers, typed at the end of text; ChrW(0) is a
    ' refused key.
    Private Shared Function Typed(form As Form1, text As String, key As Char) As Char
        Dim box = CType(form.Controls("TNumero"), TextBox)
        box.Text = text
        box.SelectionStart = text.Length
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {e})
        Return e.KeyChar
    End Function

    <Fact>
    Public Sub NEntryRefusesKeysThatTakeNOutside1To50()
        Using form As New Form1()
            Assert.Equal(ChrW(0), Typed(form, "", "0"c))
            Assert.Equal(ChrW(0), Typed(form, "5", "1"c))
            Assert.Equal("7"c, Typed(form, "", "7"c))
            Assert.Equal("0"c, Typed(form, "5", "0"c))
        End Using
    End Sub

    ' xdotool on the test's display; returns its exit code.
    Private Shared Function XDoTool(args As String) As Integer
        Using tool = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False})
            Assert.True(tool.WaitForExit(20000), "xdotool " & args)
            Return tool.ExitCode
        End Using
    End Function

    Private Shared Sub ClickFineElaborazione()
        Assert.Equal(0, XDoTool("search --sync --onlyvisible --name ""^Fine Elaborazione$"" mousemove --window %1 10 10 click 1"))
        Assert.Equal(0, XDoTool("search --sync --name ""^Logout$"""))
    End Sub

    <Fact>
    Public Sub FineElaborazioneEndsTheProgramOnlyOnYes()
        ' MsgBox is modal and End ends the process, so the program runs as the README starts it.
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Fibonacci.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ClickFineElaborazione()
                XDoTool("key Tab space")
                Thread.Sleep(1000)
                Assert.Equal(1, XDoTool("search --name ""^Logout$"""))
                Assert.False(program.HasExited)

                ClickFineElaborazione()
                XDoTool("key Return")
                Assert.True(program.WaitForExit(20000))
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
