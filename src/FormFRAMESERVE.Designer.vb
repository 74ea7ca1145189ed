<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFRAMESERVE
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboTRACK As System.Windows.Forms.ComboBox
    Friend WithEvents CheckFF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAC3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckFRAMESERVER As System.Windows.Forms.CheckBox
    Friend WithEvents butOK As System.Windows.Forms.Button


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckAC3 = New System.Windows.Forms.CheckBox
        Me.CheckFRAMESERVER = New System.Windows.Forms.CheckBox
        Me.CheckFF = New System.Windows.Forms.CheckBox
        Me.butOK = New System.Windows.Forms.Button
        Me.ComboTRACK = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckAC3)
        Me.GroupBox1.Controls.Add(Me.CheckFRAMESERVER)
        Me.GroupBox1.Controls.Add(Me.CheckFF)
        Me.GroupBox1.Controls.Add(Me.butOK)
        Me.GroupBox1.Controls.Add(Me.ComboTRACK)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(217, 121)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        '
        'CheckAC3
        '
        Me.CheckAC3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckAC3.Location = New System.Drawing.Point(8, 68)
        Me.CheckAC3.Name = "CheckAC3"
        Me.CheckAC3.TabIndex = 28
        Me.CheckAC3.Text = "AC3 Decode"
        '
        'CheckFRAMESERVER
        '
        Me.CheckFRAMESERVER.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckFRAMESERVER.Location = New System.Drawing.Point(8, 94)
        Me.CheckFRAMESERVER.Name = "CheckFRAMESERVER"
        Me.CheckFRAMESERVER.TabIndex = 27
        Me.CheckFRAMESERVER.Text = "FrameServer ON"
        '
        'CheckFF
        '
        Me.CheckFF.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckFF.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckFF.Location = New System.Drawing.Point(8, 40)
        Me.CheckFF.Name = "CheckFF"
        Me.CheckFF.Size = New System.Drawing.Size(200, 24)
        Me.CheckFF.TabIndex = 26
        Me.CheckFF.Text = "Force Film on NTFS Source to 23.976"
        '
        'butOK
        '
        Me.butOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.butOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butOK.Location = New System.Drawing.Point(129, 67)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(81, 47)
        Me.butOK.TabIndex = 25
        Me.butOK.Text = "OK"
        '
        'ComboTRACK
        '
        Me.ComboTRACK.BackColor = System.Drawing.SystemColors.Window
        Me.ComboTRACK.Location = New System.Drawing.Point(8, 14)
        Me.ComboTRACK.Name = "ComboTRACK"
        Me.ComboTRACK.Size = New System.Drawing.Size(201, 21)
        Me.ComboTRACK.TabIndex = 0
        Me.ComboTRACK.Text = " No Audio Selected - [D2V File Only]"
        '
        'FormFRAMESERVE
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(231, 130)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormFRAMESERVE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " FrameServe Configuration"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
