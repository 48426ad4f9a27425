Imports TPCourse05

''' <summary>
''' Under xUnit each test gets a new instance and so a new form; the temp folder is shared by all
''' tests.
''' </summary>
Public Class TPCourse05Tests
    Implements IDisposable

    ''' <summary>The program's own start, which makes the main form.</summary>
    Private Class Program
        Inherits Global.TPCourse05.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm builds MainForm as the application's startup does, and showing it lets
        ''' clicks and modal dialogs run.
        ''' </summary>
        Function Start() As Form
            OnCreateMainForm()
            MainForm.Show()
            Return MainForm
        End Function
    End Class

    ' Kept for the whole run: the file dialogs open in the folder they last used.
    Private Shared ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly form As Form1 = New Program().Start()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' Only the files are deleted, because the shared folder stays in use for the whole run.
        Array.ForEach(Directory.GetFiles(folder), AddressOf IO.File.Delete)
    End Sub

    Private Sub Compute(ByVal count As String)
        form.TextBox1.Text = count
        form.Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' The save dialog is answered with the file's full path, and the written lines are read back
    ''' for checks.
    ''' </summary>
    Private Function Save(ByVal name As String) As String()
        Dim file = Path.Combine(folder, name)
        Using Answer(file)
            form.ΑποθήκευσηToolStripMenuItem.PerformClick()
        End Using
        Return IO.File.ReadAllLines(file)
    End Function

    Private Sub Open(ByVal name As String)
        ' The open dialog gets the full path of a file saved earlier in the same test.
        Using Answer(Path.Combine(folder, name))
            form.ΆνοιγμαToolStripMenuItem.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub StartOpensForm1()
        Assert.Equal("Διαχείριση δεδομένων", form.Text)
    End Sub

    <Fact>
    Public Sub ComputeFillsEachMemberWithinItsRange()
        Compute("4")
        ' The first two lines are the count and the description, so 4 members leave 4 × 3 = 12
        ' values.
        Dim values = Save("a.ent").Skip(2).Select(Function(line) CDbl(line)).ToArray()
        Assert.Equal(12, values.Length)
        ' Values come in triples whose position sets the range: first 60 to 75, second 50 to 75,
        ' third -250 to -200.
        For i = 0 To 11 Step 3
            Assert.InRange(values(i), 60, 75)
            Assert.InRange(values(i + 1), 50, 75)
            Assert.InRange(values(i + 2), -250, -200)
        Next
        ' Rounding to two decimals must leave each value as it is, so none has more than two.
        Assert.All(values, Sub(v) Assert.Equal(Math.Round(v, 2), v))
    End Sub

    <Fact>
    Public Sub ComputeRejectsACountAbove100OrNotANumber()
        Compute("2")
        For Each count In {"101", "abc"}
            ' Each rejected count gets one empty accepted reply, and the data from Compute("2")
            ' must survive.
            Using Answer("")
                Compute(count)
            End Using
        Next
        Dim lines = Save("a.ent")
        Assert.Equal("Αριθμός δομικών στοιχείων = 2", lines(0))
        ' 2 header lines plus 2 × 3 values make 8 lines.
        Assert.Equal(8, lines.Length)
    End Sub

    <Fact>
    Public Sub SaveWritesCountDescriptionAndOneValueALine()
        Compute("2")
        Dim lines = Save("a.ent")
        Assert.Equal("Αριθμός δομικών στοιχείων = 2", lines(0))
        Assert.Equal("εγγραφή Mx (kNm), Mz (kNm), N(kN) ανά τριάδες σε μια στήλη", lines(1))
        Assert.Equal(8, lines.Length)
    End Sub

    <Fact>
    Public Sub OpenReadsTheCountAndTheValuesBack()
        Compute("2")
        Dim saved = Save("a.ent")
        ' Computing one member first means Open must restore both the count and all six values,
        ' and the re-save to b.ent compares them line by line.
        Compute("1")
        Open("a.ent")
        Assert.Equal("2", form.TextBox1.Text)
        Assert.Equal(saved, Save("b.ent"))
    End Sub

    <Fact>
    Public Sub CancelledDialogsWriteAndOpenNothing()
        Compute("2")
        Dim saved = Save("a.ent")
        Open("a.ent")
        Compute("3")
        ' With no replies, both dialogs are cancelled, so TextBox1 keeps 3 and a.ent keeps the
        ' earlier save.
        Using Answer()
            form.ΑποθήκευσηToolStripMenuItem.PerformClick()
            form.ΆνοιγμαToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("3", form.TextBox1.Text)
        Assert.Equal(saved, IO.File.ReadAllLines(Path.Combine(folder, "a.ent")))
    End Sub

    <Fact>
    Public Sub ExitClosesTheFormAfterItsMessage()
        ' The one empty reply accepts the dialog that exit shows, after which the form closes and
        ' is disposed.
        Using Answer("")
            form.ExitToolStripMenuItem.PerformClick()
        End Using
        Assert.True(form.IsDisposed)
    End Sub

End Class
