<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormABOUT
   Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents butABOUT As System.Windows.Forms.Button
    Friend WithEvents picWWW As System.Windows.Forms.PictureBox
    Friend WithEvents picEMAIL As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents picPAYPAL As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents picEE As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormABOUT))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.picEE = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.picPAYPAL = New System.Windows.Forms.PictureBox
        Me.picWWW = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.picEMAIL = New System.Windows.Forms.PictureBox
        Me.butABOUT = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel1.Controls.Add(Me.picEE)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.picPAYPAL)
        Me.Panel1.Controls.Add(Me.picWWW)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.picEMAIL)
        Me.Panel1.Controls.Add(Me.butABOUT)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(424, 112)
        Me.Panel1.TabIndex = 0
        '
        'picEE
        '
        Me.picEE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picEE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picEE.Image = CType(resources.GetObject("picEE.Image"), System.Drawing.Image)
        Me.picEE.Location = New System.Drawing.Point(80, 40)
        Me.picEE.Name = "picEE"
        Me.picEE.Size = New System.Drawing.Size(62, 31)
        Me.picEE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEE.TabIndex = 29
        Me.picEE.TabStop = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(269, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Copyright Maker Software 2005"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label2.Location = New System.Drawing.Point(8, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 28)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Please help keep draraVio .NET alive by making a donation....."
        '
        'picPAYPAL
        '
        Me.picPAYPAL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPAYPAL.Image = CType(resources.GetObject("picPAYPAL.Image"), System.Drawing.Image)
        Me.picPAYPAL.Location = New System.Drawing.Point(8, 40)
        Me.picPAYPAL.Name = "picPAYPAL"
        Me.picPAYPAL.Size = New System.Drawing.Size(62, 31)
        Me.picPAYPAL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPAYPAL.TabIndex = 26
        Me.picPAYPAL.TabStop = False
        '
        'picWWW
        '
        Me.picWWW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picWWW.Image = CType(resources.GetObject("picWWW.Image"), System.Drawing.Image)
        Me.picWWW.Location = New System.Drawing.Point(176, 82)
        Me.picWWW.Name = "picWWW"
        Me.picWWW.Size = New System.Drawing.Size(60, 21)
        Me.picWWW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWWW.TabIndex = 22
        Me.picWWW.TabStop = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 24)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "draraVio .NET is a FREEWARE DVD RIPPER. Please DO NOT sell this product in ANY for" & _
        "m! It's sale or inclusion with ANY DVD RIPPING GUIDES is ILLEGAL!"
        '
        'picEMAIL
        '
        Me.picEMAIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picEMAIL.Image = CType(resources.GetObject("picEMAIL.Image"), System.Drawing.Image)
        Me.picEMAIL.Location = New System.Drawing.Point(250, 82)
        Me.picEMAIL.Name = "picEMAIL"
        Me.picEMAIL.Size = New System.Drawing.Size(60, 21)
        Me.picEMAIL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEMAIL.TabIndex = 23
        Me.picEMAIL.TabStop = False
        '
        'butABOUT
        '
        Me.butABOUT.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.butABOUT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butABOUT.Location = New System.Drawing.Point(326, 56)
        Me.butABOUT.Name = "butABOUT"
        Me.butABOUT.Size = New System.Drawing.Size(81, 46)
        Me.butABOUT.TabIndex = 21
        Me.butABOUT.Text = "OK"
        '
        'FormABOUT
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(413, 108)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormABOUT"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " draraVio .NET v3.5.6 - Released 4th January 2005"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
