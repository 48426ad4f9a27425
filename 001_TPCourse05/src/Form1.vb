''' <summary>
''' Keeps Mx, Mz and N values for up to 100 structural elements in parallel arrays, filled with
''' random numbers or loaded from a file, and can save them to a file. Saving and opening share one
''' text layout: a count line ending in "=" and the number, a header line, then three lines per
''' element in Mx, Mz, N order. Elements use indices 1 to the count, so index 0 is never used.
''' </summary>
Public Class Form1

    Dim Mx(100) As Double
    Dim Mz(100) As Double
    Dim N(100) As Double
    Dim ArithmosDomikonStoixeion As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        ' Counts above 100 are rejected because the arrays only go up to index 100.
        If Not IsNumeric(TextBox1.Text) OrElse CDbl(TextBox1.Text) > 100 Then
            MsgBox("Μή έγκυρος αριθμός δομικών στοιχείων", MsgBoxStyle.Critical, "Σφάλμα")
            Return
        End If
        ArithmosDomikonStoixeion = TextBox1.Text
        For i = 1 To ArithmosDomikonStoixeion
            ' Rnd gives a value in [0,1), so Mx falls in [60,75), Mz in [50,75) and N in
            ' (-250,-200]. For example, Rnd = 0.5 gives Mx = 67.5.
            Mx(i) = Math.Round(60 + 15 * Rnd(), 2)
            Mz(i) = Math.Round(50 + 25 * Rnd(), 2)
            N(i) = Math.Round(-200 - 50 * Rnd(), 2)
        Next i
    End Sub

    Private Sub ΑποθήκευσηToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΑποθήκευσηToolStripMenuItem.Click
        Dim i As Integer
        SaveFileDialog1.Filter = "Αρχεία εντατικών μεγεθών (*.ent)|*.ent"
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
            ' The opening code takes the count from the text after the first "=" on this line, so
            ' the label must keep that sign.
            PrintLine(1, TAB(1), "Αριθμός δομικών στοιχείων = " & ArithmosDomikonStoixeion)
            PrintLine(1, "εγγραφή Mx (kNm), Mz (kNm), N(kN) ανά τριάδες σε μια στήλη")
            ' Mx, Mz and N are written one per line, in the same order the opening loop reads
            ' them.
            For i = 1 To ArithmosDomikonStoixeion
                PrintLine(1, TAB(1), Mx(i))
                PrintLine(1, TAB(1), Mz(i))
                PrintLine(1, TAB(1), N(i))
            Next i
            FileClose(1)
        End If
    End Sub

    Private Sub ΆνοιγμαToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΆνοιγμαToolStripMenuItem.Click
        Dim i As Integer
        OpenFileDialog1.Filter = "Αρχεία εντατικών μεγεθών (*.ent)|*.ent"

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
            Try
                TextBox1.Text = LineInput(1)
                ' The count is the one the first file line gives after "=".
                TextBox1.Text = Trim(Mid(TextBox1.Text, InStr(TextBox1.Text, "=") + 1))
                ArithmosDomikonStoixeion = TextBox1.Text
                ' Skips the header line.
                LineInput(1)
                For i = 1 To ArithmosDomikonStoixeion
                    Mx(i) = LineInput(1)
                    Mz(i) = LineInput(1)
                    N(i) = LineInput(1)
                Next i
            Finally
                ' Closes file number 1 even if reading fails, so a later FileOpen can use that
                ' number again.
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        MsgBox("είσαι σίγουρος ότι θέλεις να κλείσεις")
        Me.Close()
    End Sub

End Class
