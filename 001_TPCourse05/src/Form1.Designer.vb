<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ΑρχείοToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ΆνοιγμαToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ΑποθήκευσηToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ΕπεξεργασίαToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ΚάτιΆλλοToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ΒοήθειαToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ΑνάπτυξηToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ΕγχειρίδιοToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ΑδωαδφToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ΦαδφαδToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(120, 57)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(187, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Υπολογισμός εντατικών μεγεθών"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(188, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(119, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Αριθμός δομικών στοιχείων"
        '
        'ΑρχείοToolStripMenuItem
        '
        Me.ΑρχείοToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΆνοιγμαToolStripMenuItem, Me.ΑποθήκευσηToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ΑρχείοToolStripMenuItem.Name = "ΑρχείοToolStripMenuItem"
        Me.ΑρχείοToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ΑρχείοToolStripMenuItem.Text = "Αρχείο"
        '
        'ΆνοιγμαToolStripMenuItem
        '
        Me.ΆνοιγμαToolStripMenuItem.Name = "ΆνοιγμαToolStripMenuItem"
        Me.ΆνοιγμαToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ΆνοιγμαToolStripMenuItem.Text = "Άνοιγμα (Open)"
        '
        'ΑποθήκευσηToolStripMenuItem
        '
        Me.ΑποθήκευσηToolStripMenuItem.Name = "ΑποθήκευσηToolStripMenuItem"
        Me.ΑποθήκευσηToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ΑποθήκευσηToolStripMenuItem.Text = "Αποθήκευση (Save)"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΑρχείοToolStripMenuItem, Me.ΕπεξεργασίαToolStripMenuItem, Me.ΒοήθειαToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(347, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip2"
        '
        'ΕπεξεργασίαToolStripMenuItem
        '
        Me.ΕπεξεργασίαToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΚάτιΆλλοToolStripMenuItem})
        Me.ΕπεξεργασίαToolStripMenuItem.Name = "ΕπεξεργασίαToolStripMenuItem"
        Me.ΕπεξεργασίαToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.ΕπεξεργασίαToolStripMenuItem.Text = "Επεξεργασία"
        '
        'ΚάτιΆλλοToolStripMenuItem
        '
        Me.ΚάτιΆλλοToolStripMenuItem.Name = "ΚάτιΆλλοToolStripMenuItem"
        Me.ΚάτιΆλλοToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.ΚάτιΆλλοToolStripMenuItem.Text = "κάτι άλλο"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'ΒοήθειαToolStripMenuItem
        '
        Me.ΒοήθειαToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΑνάπτυξηToolStripMenuItem, Me.ΕγχειρίδιοToolStripMenuItem})
        Me.ΒοήθειαToolStripMenuItem.Name = "ΒοήθειαToolStripMenuItem"
        Me.ΒοήθειαToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ΒοήθειαToolStripMenuItem.Text = "Βοήθεια"
        '
        'ΑνάπτυξηToolStripMenuItem
        '
        Me.ΑνάπτυξηToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΑδωαδφToolStripMenuItem, Me.ΦαδφαδToolStripMenuItem})
        Me.ΑνάπτυξηToolStripMenuItem.Name = "ΑνάπτυξηToolStripMenuItem"
        Me.ΑνάπτυξηToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ΑνάπτυξηToolStripMenuItem.Text = "Ανάπτυξη"
        '
        'ΕγχειρίδιοToolStripMenuItem
        '
        Me.ΕγχειρίδιοToolStripMenuItem.Name = "ΕγχειρίδιοToolStripMenuItem"
        Me.ΕγχειρίδιοToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ΕγχειρίδιοToolStripMenuItem.Text = "Εγχειρίδιο"
        '
        'ΑδωαδφToolStripMenuItem
        '
        Me.ΑδωαδφToolStripMenuItem.Name = "ΑδωαδφToolStripMenuItem"
        Me.ΑδωαδφToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ΑδωαδφToolStripMenuItem.Text = "αδωαδφ"
        '
        'ΦαδφαδToolStripMenuItem
        '
        Me.ΦαδφαδToolStripMenuItem.Name = "ΦαδφαδToolStripMenuItem"
        Me.ΦαδφαδToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ΦαδφαδToolStripMenuItem.Text = "φαδφαδ"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(347, 110)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Form1"
        Me.Text = "Διαχείριση δεδομένων"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ΑρχείοToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΆνοιγμαToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΑποθήκευσηToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΕπεξεργασίαToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΚάτιΆλλοToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΒοήθειαToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΑνάπτυξηToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΑδωαδφToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΕγχειρίδιοToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΦαδφαδToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
