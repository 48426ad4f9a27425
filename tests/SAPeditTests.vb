Imports SAPedit

''' <summary>
''' Under xUnit each test runs on a new instance, so every test starts with a freshly started main
''' form and a rewritten model file, and Dispose removes both afterwards.
''' </summary>
Public Class SAPeditTests
    Implements IDisposable

    ''' <summary>The program's own start, which makes the main form.</summary>
    Private Class Program
        Inherits Global.SAPedit.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm sets MainForm as the application's own startup does, and showing it
        ''' lets button clicks and their modal dialogs run as they would for a user.
        ''' </summary>
        Function Start() As Form
            OnCreateMainForm()
            MainForm.Show()
            Return MainForm
        End Function
    End Class

    ' Kept for the whole run: the file dialog opens in the folder it last used.
    Private Shared ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    ''' <summary>
    ''' The model copy lives in the shared temp folder, so the file dialog is answered with this
    ''' full path.
    ''' </summary>
    Private ReadOnly model As String = Path.Combine(folder, "frame.$2k")
    Private ReadOnly original As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "frame.$2k"))
    ''' <summary>
    ''' Only joint 2's line changes: X goes from 3 to 5, Y from 0 to 1.5 and Z from 0 to -2. Every
    ''' other line stays as read, so another joint at the same place is unchanged.
    ''' </summary>
    Private ReadOnly moved As String = original.Replace("Joint=2   CoordSys=GLOBAL   CoordType=Cartesian   XorR=3   Y=0   Z=0", "Joint=2   CoordSys=GLOBAL   CoordType=Cartesian   XorR=5   Y=1.5   Z=-2")
    Private form As frmMain = New Program().Start()

    Public Sub New()
        ' Rewriting the copy before each test means a save in one test never changes what the next
        ' one opens.
        File.WriteAllText(model, original)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        File.Delete(model)
    End Sub

    ''' <summary>
    ''' The single reply is the model's full path, typed into the file dialog and accepted.
    ''' </summary>
    Private Sub Open()
        Using Answer(model)
            form.cmdRun.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Replies go in order to the successive dialogs that the change handler shows, and a dialog
    ''' beyond them is cancelled.
    ''' </summary>
    Private Sub Change(ByVal ParamArray replies() As String)
        Using Answer(replies)
            form.cmdChange.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub StartOpensFrmMainWithItsMenuAndToolbar()
        Assert.Equal("SAP 2000 Node changer", form.Text)
        Assert.True(form.MenuStrip1.Visible)
        Assert.NotNull(form.cmdRun.Image)
        Assert.NotNull(form.cmdExit.Image)
    End Sub

    <Fact>
    Public Sub OpenShowsTheModelAndCountsItsJoints()
        Open()
        Assert.Equal(model, form.lblfilepath.Text)
        ' The label shows the path without its extension, so frame.$2k in the folder appears as
        ' folder\frame.
        Assert.Equal("Όνομα αρχείου SAP2000: " & Path.Combine(folder, "frame"), form.lblsapname.Text)
        Assert.Equal("Αριθμός κόμβων προσομοιώματος = 4", form.lblJointCount.Text)
        Assert.Equal("Αριθμός χαρακτήρων αρχείου = " & original.Length, form.lblcharnum.Text)
        ' EndsWith lets the box hold text before the file's contents.
        Assert.EndsWith(original, form.rtbcontents.Text)
        Assert.True(form.GroupBox2.Visible)
    End Sub

    <Fact>
    Public Sub CancelledOpenChangesNothing()
        ' With no replies, the file dialog is cancelled, so no file is loaded.
        Using Answer()
            form.cmdRun.PerformClick()
        End Using
        Assert.Equal("", form.lblfilepath.Text)
        Assert.False(form.GroupBox2.Visible)
    End Sub

    <Fact>
    Public Sub ChangeReplacesTheJointsCoordinatesAndNotThoseOfAJointAtTheSamePlace()
        Open()
        ' Joint 2 goes to X=5, Y=1.5, Z=-2; the last reply answers the dialog that follows.
        Change("2", "5", "1.5", "-2", "")
        Assert.Equal(moved, form.rtbcontents.Text)
    End Sub

    <Fact>
    Public Sub ChangeRejectsAJointOutsideTheModel()
        Open()
        Dim shown = form.rtbcontents.Text
        Change("abc", "")
        Change("4", "")
        Change("9", "")
        ' None of the three joint numbers may alter the text shown.
        Assert.Equal(shown, form.rtbcontents.Text)
    End Sub

    <Fact>
    Public Sub SaveOverwritesTheOpenedFile()
        Open()
        Change("2", "5", "1.5", "-2", "")
        Using Answer("")
            form.Button1.PerformClick()
        End Using
        ' The save must write to the opened path, and the file must match the changed text.
        Assert.Equal(moved, File.ReadAllText(model))
    End Sub

    <Fact>
    Public Sub EachExitClosesTheWindow()
        ' Each exit runs on a newly started form with the model open.
        For Each click As Action In {Sub() form.ExitToolStripMenuItem.PerformClick(), Sub() form.cmdExit.PerformClick(), Sub() form.Button2.PerformClick()}
            form = New Program().Start()
            Open()
            click()
            ' Closing a shown, non-modal form disposes it, so IsDisposed tells that the window
            ' closed.
            Assert.True(form.IsDisposed)
        Next
    End Sub

End Class
