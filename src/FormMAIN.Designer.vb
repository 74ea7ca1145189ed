<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMAIN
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
    Friend WithEvents butABOUT As System.Windows.Forms.Button
    Friend WithEvents butFRAMESERVE As System.Windows.Forms.Button
    Friend WithEvents LabelSETTINGS As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.butABOUT = New System.Windows.Forms.Button
        Me.butFRAMESERVE = New System.Windows.Forms.Button
        Me.LabelSETTINGS = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'butABOUT
        '
        Me.butABOUT.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.butABOUT.Location = New System.Drawing.Point(8, 8)
        Me.butABOUT.Name = "butABOUT"
        Me.butABOUT.Size = New System.Drawing.Size(81, 23)
        Me.butABOUT.TabIndex = 0
        Me.butABOUT.Text = "About"
        '
        'butFRAMESERVE
        '
        Me.butFRAMESERVE.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.butFRAMESERVE.Location = New System.Drawing.Point(97, 8)
        Me.butFRAMESERVE.Name = "butFRAMESERVE"
        Me.butFRAMESERVE.Size = New System.Drawing.Size(81, 23)
        Me.butFRAMESERVE.TabIndex = 1
        Me.butFRAMESERVE.Text = "FrameServe"
        '
        'LabelSETTINGS
        '
        Me.LabelSETTINGS.Location = New System.Drawing.Point(8, 40)
        Me.LabelSETTINGS.Name = "LabelSETTINGS"
        Me.LabelSETTINGS.Size = New System.Drawing.Size(272, 16)
        Me.LabelSETTINGS.TabIndex = 2
        '
        'FormMAIN
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(288, 64)
        Me.Controls.Add(Me.butABOUT)
        Me.Controls.Add(Me.butFRAMESERVE)
        Me.Controls.Add(Me.LabelSETTINGS)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormMAIN"
        Me.Text = " draraVio .NET"
        Me.ResumeLayout(False)

    End Sub

End Class
