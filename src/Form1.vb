Public Class Form1

    Private Sub BFineElaborazione_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BFineElaborazione.Click
        Dim Messaggio, Titolo As String
        Dim Risposta As Integer
        Messaggio = "Fine elaborazione, alla prossima applicazione..." & vbCr & vbCr & "Confermi? "

        Titolo = "Logout"
        Risposta = MsgBox(Messaggio, vbYesNo, Titolo)
        If Risposta = vbYes Then
            End
        End If

    End Sub

    Private Sub BCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCalcola.Click
        Dim N, I As Integer
        ' Double, since the 50th listed term, 7778742049, overflows Integer.
        Dim Fibo0, Fibo1, Fibo2, SezioneAurea As Double
        N = Val(TNumero.Text)
        Fibo0 = 0
        Fibo1 = 1
        ListFibo.Items.Clear()
        If N >= 1 Then ListFibo.Items.Add(Fibo0)
        If N >= 2 Then
            ListFibo.Items.Add(Fibo1)
            Fibo2 = Fibo1
        End If
        ' Starts at 3 because the first two terms are already listed.
        For I = 3 To N
            Fibo2 = Fibo0 + Fibo1
            ListFibo.Items.Add(Fibo2)
            ' Ratio of consecutive terms, e.g. 13 / 8 = 1.625.
            SezioneAurea = Fibo2 / Fibo1
            Fibo0 = Fibo1
            Fibo1 = Fibo2
        Next
        TNumeroFinale.Text = IIf(N >= 1, Fibo2, "")
        ' The ratio needs two terms after the leading 0, so N of at least 3.
        TSezioneAurea.Text = IIf(N >= 3, SezioneAurea, "")
    End Sub

    Private Sub BAzzera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BAzzera.Click
        TNumero.Clear()
        TNumeroFinale.Clear()
        TSezioneAurea.Clear()
        ListFibo.Items.Clear()
        TNumero.Focus()
    End Sub

    Private Sub TNumero_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TNumero.KeyPress
        Dim SEL As String
        ' Checks the text as it would be after this key, so only the digits of 1 to 50 fit; a
        ' leading 0 is refused. Control keys, such as Backspace, are left to the box.
        If Char.IsControl(e.KeyChar) Then Exit Sub
        SEL = TNumero.Text.Remove(TNumero.SelectionStart, TNumero.SelectionLength).Insert(TNumero.SelectionStart, e.KeyChar)
        If Not Char.IsDigit(e.KeyChar) Or Val(SEL) < 1 Or Val(SEL) > 50 Then e.KeyChar = ""
    End Sub
End Class
