Public Class FormMAIN

    'kept for the program's lifetime, so its boxes keep showing the earlier setting
    Friend DialogFRAMESERVE As FormFRAMESERVE

    ''' <summary>
    ''' Each argument names one audio track of the source, listed after the no-audio entry.
    ''' </summary>
    Public Sub New(ByVal args() As String)
        InitializeComponent()
        DialogFRAMESERVE = New FormFRAMESERVE(Me)
        DialogFRAMESERVE.ComboTRACK.Items.Add(DialogFRAMESERVE.ComboTRACK.Text)
        For i As Integer = 0 To args.Length - 1
            DialogFRAMESERVE.ComboTRACK.Items.Add("Audio Track " & Format(i + 1, "00") & " - " & args(i))
        Next
        DialogFRAMESERVE.ComboTRACK.SelectedIndex = 0
    End Sub

    Private Sub butABOUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butABOUT.Click
        Dim About As New FormABOUT(Me)
        About.ShowDialog(Me)
    End Sub

    Private Sub butFRAMESERVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFRAMESERVE.Click
        DialogFRAMESERVE.ShowDialog(Me)
        LabelSETTINGS.Text = "FrameServe " & FrameServe & "  Audio " & _INDEX_FRAMESERVEAUDIO & _FORCEFILM & _AC3
    End Sub

End Class
