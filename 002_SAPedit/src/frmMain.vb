' A Windows form that loads a SAP2000 .$2k text file, shows it, counts its joints, lets the user
' rewrite one joint's coordinates in memory and writes the edited text back over the same file.
' cmdRun_Click must run first, because it fills keimeno (the working text) and charcount.
' cmdChange_Click checks the joint number against both and edits keimeno, so several edits build
' up there. Button1_Click then saves keimeno to the path held in lblfilepath.
Imports System.IO
Public Class frmMain
    Dim lCharLen As Long
    Dim lAns As Long
    Dim sInput As String
    Dim chars As String
    Dim sapn As String
    Dim sapd As String
    Dim schars As String
    Dim keimeno As String
    Dim isFound As Boolean
    Dim lngStart As Integer
    Dim charcount As Integer
    Dim x As Double
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRun.Click
        OpenFileDialog1.Filter = "SAP2000 $2k files(*.$2k)|*.$2k"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Return
        End If
        Dim reader As StreamReader
        Dim contents As String
        reader = New StreamReader(OpenFileDialog1.FileName)
        contents = reader.ReadToEnd
        sapd = My.Computer.FileSystem.CurrentDirectory
        reader.Close()
        lblfilepath.Text = OpenFileDialog1.FileName
        Me.rtbcontents.Text = contents
        Me.keimeno = contents
        Me.sapn = Me.lblfilepath.Text
        Me.sapn = Replace(Me.sapn, ".$2k", "")
        Me.sapn = Replace(Me.sapn, (sapd & "\"), "")
        Me.lblsapname.Text = "Όνομα αρχείου SAP2000: " & sapn

        ' Set the variables.
        lAns = 0
        ' Each joint record is taken to hold one "XorR" key, so counting its occurrences gives the
        ' joint count.
        chars = "XorR"
        sInput = contents
        sInput = LCase(sInput)
        schars = LCase(chars)
        lCharLen = Len(schars)
        isFound = True
        lngStart = 1
        ' Both sides are lower-cased, so the count ignores case. InStr returns 0 when no match is
        ' left. Each match moves the start past its 4 characters, so matches never overlap: three
        ' joint lines give charcount 3.
        Do While isFound = True
            x = InStr(lngStart, sInput, schars, CompareMethod.Binary)
            If x > 0 Then
                lAns = lAns + 1
                lngStart = x + lCharLen
            Else
                isFound = False
            End If
        Loop
        charcount = lAns
        Me.lblJointCount.Text = "Αριθμός κόμβων προσομοιώματος = " & charcount
        Me.lblcharnum.Text = "Αριθμός χαρακτήρων αρχείου = " & Len(contents)
        Me.GroupBox2.Visible = True
    End Sub

    Private Sub cmdChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChange.Click
        Dim k1 As String
        Dim spacer As String
        Dim x, y, z, xpos1, xpos2 As Double
        Dim joint As Double
        ' Int truncates, so "7.9" selects joint 7.
        joint = Int(Val(InputBox("Αριθμός κόμβου του οποίου θα αλλάξουν οι συντεταγμένες")))
        ' charcount comes from the last opened file. Val gives 0 for non-numeric input, so that
        ' input is rejected here, as is a joint that has no "Joint=" record.
        If joint < 1 Or joint > charcount Or InStr(keimeno, "Joint=" & joint) = 0 Then
            MsgBox("Μή έγκυρος αριθμός κόμβου", MsgBoxStyle.Critical, "Σφάλμα")
            Return
        End If
        x = Val(InputBox("Νέες συντεταγμένες κατά x"))
        y = Val(InputBox("Νέες συντεταγμένες κατά y"))
        z = Val(InputBox("Νέες συντεταγμένες κατά z"))
        sInput = keimeno
        schars = "Joint=" & joint
        ' The search finds the joint's record, then the first "XorR=" after it, then the next
        ' "SpecialJt=". k1 is the coordinate text between the last two, and this search is
        ' case-sensitive, unlike the count.
        xpos1 = InStr(1, sInput, schars, CompareMethod.Binary)
        schars = "XorR="
        xpos1 = InStr(xpos1, sInput, schars, CompareMethod.Binary)
        schars = "SpecialJt="
        xpos2 = InStr(xpos1, sInput, schars, CompareMethod.Binary)
        k1 = Mid(sInput, xpos1, xpos2 - xpos1)
        MsgBox("Νέες Συντεταγμένες Κόμβου " & joint & ":" & Chr(13) & "X=" & x & ", Y=" & y & ", Z=" & z, MsgBoxStyle.Exclamation)
        spacer = "   "
        ' Only this joint's k1, at xpos1, is replaced. The new text ends with a spacer so that a gap
        ' is kept before "SpecialJt=".
        keimeno = Mid(keimeno, 1, xpos1 - 1) & Replace(keimeno, k1, ("XorR=" & x & spacer & "Y=" & y & spacer & "Z=" & z & spacer), xpos1, 1)

        rtbcontents.Text = keimeno
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This overwrites the opened file in place with the StreamWriter default UTF-8 encoding.
        Dim writer As New StreamWriter(lblfilepath.Text)
        writer.Write(keimeno)
        writer.Close()
        MsgBox("Οι αλλαγές συντεταγμένων επικαιροποιήθηκαν και το αρχείο αντικαταστάθηκε", MsgBoxStyle.Information)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
