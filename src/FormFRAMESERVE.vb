' A dialog for frame-serving options that writes the user's choices into variables that are not
' members of this class: an audio track index, two option strings and a frame-serve flag. Each
' checkbox updates its variable as soon as it changes, and the OK button sets the track index and
' closes the form.
Option Strict Off
Option Explicit On


Public Class FormFRAMESERVE

    Private FormMAIN As Form

    Sub New(ByVal FormMAIN As Form)
        MyBase.New()
        Me.FormMAIN = FormMAIN
        InitializeComponent()
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        _INDEX_FRAMESERVEAUDIO = 0
        ' The first list entry leaves the index at 0.
        If Me.ComboTRACK.SelectedIndex <> 0 Then
            Dim tmp As String = Me.ComboTRACK.SelectedItem
            ' The two characters at positions 12 and 13 of the item text are read as the track
            ' number, so an item with "07" there gives index 7.
            _INDEX_FRAMESERVEAUDIO = CByte(tmp.Substring(12, 2))
        End If
        Me.Close()
    End Sub

    Private Sub ComboTRACK_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboTRACK.SelectedIndexChanged
        butOK.Focus()
    End Sub

    Private Sub CheckAC3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAC3.CheckedChanged
        butOK.Focus()
        ' An option string changes only when its box is toggled, so an untouched box leaves the
        ' earlier value in place.
        If Me.CheckAC3.Checked Then
            _AC3 = " -DD=3"
        End If
        If Not Me.CheckAC3.Checked Then
            _AC3 = " -DD=1"
        End If
    End Sub

    Private Sub CheckFF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckFF.CheckedChanged
        butOK.Focus()
        If Me.CheckFF.Checked Then
            _FORCEFILM = " -FO=1"
        End If
        If Not Me.CheckFF.Checked Then
            _FORCEFILM = " -FO=0"
        End If
    End Sub

    Private Sub CheckFRAMESERVER_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckFRAMESERVER.CheckedChanged
        butOK.Focus()
        If Me.CheckFRAMESERVER.Checked Then
            FrameServe = True
        End If
        If Not Me.CheckFRAMESERVER.Checked Then
            FrameServe = False
        End If
    End Sub

    Private Sub FormFRAMESERVE_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Focus goes back to OK after every change so that Enter confirms the dialog.
        butOK.Focus()
    End Sub

End Class
