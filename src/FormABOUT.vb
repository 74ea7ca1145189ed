Partial Public Class FormABOUT
   Private FormMAIN As Form
   Public Sub New(ByVal FormMAIN As Form)
      Me.FormMAIN = FormMAIN
      ' This call is required by the Windows Form Designer.
      InitializeComponent()
      ' Add any initialization after the InitializeComponent() call
   End Sub
   'pictures change position on mouse down
   Private Sub butABOUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butABOUT.Click
      ' The control box is off, so this button is the visible way to dismiss the dialog.
      Me.Close()
   End Sub
   ''' <summary>
   ''' Shifts the picture 1 pixel right and down from its designer spot, (8,40) to (9,41). Click
   ''' only fires if the button is released over the picture, so dragging off leaves it shifted.
   ''' </summary>
   Private Sub picPAYPAL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picPAYPAL.MouseDown
      'set offset for click effect
      picPAYPAL.Left = 9
      picPAYPAL.Top = 41
   End Sub
   Private Sub picEE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picEE.MouseDown
      'set offset for click effect
      picEE.Left = 81
      picEE.Top = 41
   End Sub
   Private Sub picWWW_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picWWW.MouseDown
      'set offset for click effect
      picWWW.Left = 177
      picWWW.Top = 83
   End Sub
   Private Sub picEMAIL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picEMAIL.MouseDown
      'set offset for click effect
      picEMAIL.Left = 251
      picEMAIL.Top = 83
   End Sub
   'email / www open
   Private Sub picPAYPAL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPAYPAL.Click
      ' Restores the designer location; keep these numbers in step with the designer file.
      picPAYPAL.Left = 8
      picPAYPAL.Top = 40
      Process.Start("https://www.paypal.com/xclick/business=contact%40maker-site.example&no_note=1&tax=0&currency_code=GBP")
   End Sub
   Private Sub picEE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picEE.Click
      picEE.Left = 80
      picEE.Top = 40
      Process.Start("http://www.evidence-eliminator.com/go.shtml?AFFILIATE_ID")
   End Sub
   Private Sub picWWW_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picWWW.Click
      picWWW.Left = 176
      picWWW.Top = 82
      Process.Start("http://www.maker-site.example")
   End Sub
   Private Sub picEMAIL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picEMAIL.Click
      picEMAIL.Left = 250
      picEMAIL.Top = 82
      Process.Start("mailto:contact@maker-site.example")
   End Sub
End Class
