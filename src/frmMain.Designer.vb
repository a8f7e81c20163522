<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.chkAlwaysOnTop = New System.Windows.Forms.CheckBox()
        Me.txtMetal = New System.Windows.Forms.TextBox()
        Me.txtCrystal = New System.Windows.Forms.TextBox()
        Me.txtDeut = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblLC2 = New System.Windows.Forms.Label()
        Me.lblSC2 = New System.Windows.Forms.Label()
        Me.lblLC1 = New System.Windows.Forms.Label()
        Me.lblSC1 = New System.Windows.Forms.Label()
        Me.txtSC = New System.Windows.Forms.TextBox()
        Me.txtLC = New System.Windows.Forms.TextBox()
        Me.lblClearAll = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkAlwaysOnTop
        '
        Me.chkAlwaysOnTop.AutoSize = True
        Me.chkAlwaysOnTop.Location = New System.Drawing.Point(224, 83)
        Me.chkAlwaysOnTop.Name = "chkAlwaysOnTop"
        Me.chkAlwaysOnTop.Size = New System.Drawing.Size(98, 17)
        Me.chkAlwaysOnTop.TabIndex = 0
        Me.chkAlwaysOnTop.Text = "Always On Top"
        Me.chkAlwaysOnTop.UseVisualStyleBackColor = True
        '
        'txtMetal
        '
        Me.txtMetal.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtMetal.Location = New System.Drawing.Point(7, 19)
        Me.txtMetal.Name = "txtMetal"
        Me.txtMetal.Size = New System.Drawing.Size(100, 20)
        Me.txtMetal.TabIndex = 1
        '
        'txtCrystal
        '
        Me.txtCrystal.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtCrystal.Location = New System.Drawing.Point(7, 45)
        Me.txtCrystal.Name = "txtCrystal"
        Me.txtCrystal.Size = New System.Drawing.Size(100, 20)
        Me.txtCrystal.TabIndex = 2
        '
        'txtDeut
        '
        Me.txtDeut.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtDeut.Location = New System.Drawing.Point(7, 71)
        Me.txtDeut.Name = "txtDeut"
        Me.txtDeut.Size = New System.Drawing.Size(100, 20)
        Me.txtDeut.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtMetal)
        Me.GroupBox1.Controls.Add(Me.txtCrystal)
        Me.GroupBox1.Controls.Add(Me.txtDeut)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(113, 99)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Resources"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblLC2)
        Me.GroupBox2.Controls.Add(Me.lblSC2)
        Me.GroupBox2.Controls.Add(Me.lblLC1)
        Me.GroupBox2.Controls.Add(Me.lblSC1)
        Me.GroupBox2.Controls.Add(Me.txtSC)
        Me.GroupBox2.Controls.Add(Me.txtLC)
        Me.GroupBox2.Location = New System.Drawing.Point(125, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(197, 72)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ships"
        '
        'lblLC2
        '
        Me.lblLC2.AutoSize = True
        Me.lblLC2.Location = New System.Drawing.Point(127, 48)
        Me.lblLC2.Name = "lblLC2"
        Me.lblLC2.Size = New System.Drawing.Size(41, 13)
        Me.lblLC2.TabIndex = 13
        Me.lblLC2.Text = "( Error )"
        '
        'lblSC2
        '
        Me.lblSC2.AutoSize = True
        Me.lblSC2.Location = New System.Drawing.Point(127, 22)
        Me.lblSC2.Name = "lblSC2"
        Me.lblSC2.Size = New System.Drawing.Size(41, 13)
        Me.lblSC2.TabIndex = 12
        Me.lblSC2.Text = "( Error )"
        '
        'lblLC1
        '
        Me.lblLC1.AutoSize = True
        Me.lblLC1.Location = New System.Drawing.Point(74, 48)
        Me.lblLC1.Name = "lblLC1"
        Me.lblLC1.Size = New System.Drawing.Size(41, 13)
        Me.lblLC1.TabIndex = 11
        Me.lblLC1.Text = "( Error )"
        '
        'lblSC1
        '
        Me.lblSC1.AutoSize = True
        Me.lblSC1.Location = New System.Drawing.Point(74, 22)
        Me.lblSC1.Name = "lblSC1"
        Me.lblSC1.Size = New System.Drawing.Size(41, 13)
        Me.lblSC1.TabIndex = 10
        Me.lblSC1.Text = "( Error )"
        '
        'txtSC
        '
        Me.txtSC.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtSC.Location = New System.Drawing.Point(6, 19)
        Me.txtSC.Name = "txtSC"
        Me.txtSC.Size = New System.Drawing.Size(53, 20)
        Me.txtSC.TabIndex = 4
        '
        'txtLC
        '
        Me.txtLC.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtLC.Location = New System.Drawing.Point(6, 45)
        Me.txtLC.Name = "txtLC"
        Me.txtLC.Size = New System.Drawing.Size(53, 20)
        Me.txtLC.TabIndex = 3
        '
        'lblClearAll
        '
        Me.lblClearAll.AutoSize = True
        Me.lblClearAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblClearAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClearAll.Location = New System.Drawing.Point(131, 84)
        Me.lblClearAll.Name = "lblClearAll"
        Me.lblClearAll.Size = New System.Drawing.Size(52, 13)
        Me.lblClearAll.TabIndex = 10
        Me.lblClearAll.Text = "[ Clear ]"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 113)
        Me.Controls.Add(Me.lblClearAll)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chkAlwaysOnTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmMain"
        Me.Text = "oTool TC (ver: 1.0.1p) author@mail.example"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkAlwaysOnTop As System.Windows.Forms.CheckBox
    Friend WithEvents txtMetal As System.Windows.Forms.TextBox
    Friend WithEvents txtCrystal As System.Windows.Forms.TextBox
    Friend WithEvents txtDeut As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblLC2 As System.Windows.Forms.Label
    Friend WithEvents lblSC2 As System.Windows.Forms.Label
    Friend WithEvents lblLC1 As System.Windows.Forms.Label
    Friend WithEvents lblSC1 As System.Windows.Forms.Label
    Friend WithEvents txtSC As System.Windows.Forms.TextBox
    Friend WithEvents txtLC As System.Windows.Forms.TextBox
    Friend WithEvents lblClearAll As System.Windows.Forms.Label

End Class
