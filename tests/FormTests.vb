''' <summary>
''' Drives FormMAIN and its dialogs through their buttons, as a user would, and checks the labels,
''' module settings and pictures that result. ShowDialog blocks until its dialog closes, so
''' WhileModal queues the user's action on Application.Idle, which fires once the dialog's own loop
''' is running. Pick uses this to fill in the FrameServe dialog and press OK. The link test puts a
''' script named xdg-open first on PATH that records each argument it gets. Raise calls Control's
''' protected On... methods to simulate presses.
''' </summary>
Public Class FormTests

    'runs the step once the dialog's modal loop is idle, as a user would act on it
    Private Shared Sub WhileModal(ByVal stepInDialog As Action)
        ' Declared first so the lambda can refer to itself and remove itself; left attached, it
        ' would run again on every idle pass.
        Dim handler As EventHandler = Nothing
        handler = Sub()
                      RemoveHandler Application.Idle, handler
                      stepInDialog()
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    Private Shared Function Pick(ByVal main As FormMAIN, ByVal track As Integer, ByVal checked As Boolean) As FormFRAMESERVE
        Dim dialog As FormFRAMESERVE = main.DialogFRAMESERVE
        WhileModal(Sub()
                       dialog.ComboTRACK.SelectedIndex = track
                       dialog.CheckFF.Checked = checked
                       dialog.CheckAC3.Checked = checked
                       dialog.CheckFRAMESERVER.Checked = checked
                       dialog.butOK.PerformClick()
                   End Sub)
        ' Opens the dialog modally; the queued step runs inside its loop and OK closes it, so this
        ' returns only after the dialog has closed and the label is set.
        main.butFRAMESERVE.PerformClick()
        Return dialog
    End Function

    <Fact>
    Public Sub MainListsTracksAndShowsPickedSettings()
        Dim main As New FormMAIN(New String() {"English AC3 2ch", "French AC3 2ch"})
        main.Show()
        ' The first item is the combo's own text, added before the arguments, which are then
        ' numbered from 01.
        Assert.Equal(New Object() {" No Audio Selected - [D2V File Only]", "Audio Track 01 - English AC3 2ch", "Audio Track 02 - French AC3 2ch"},
                     main.DialogFRAMESERVE.ComboTRACK.Items.Cast(Of Object)().ToArray())
        Assert.Equal(0, main.DialogFRAMESERVE.ComboTRACK.SelectedIndex)
        Dim dialog As FormFRAMESERVE = Pick(main, 2, True)
        Assert.False(dialog.Visible)
        ' Track 2 with both boxes checked gives -FO=1 and -DD=3; each option string carries its
        ' own leading space, so they join without separators.
        Assert.Equal("FrameServe True  Audio 2 -FO=1 -DD=3", main.LabelSETTINGS.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub FrameServeSetsAndUnsetsEachOption()
        Dim main As New FormMAIN(New String() {"English AC3 2ch"})
        main.Show()
        Pick(main, 1, True)
        Assert.Equal(CByte(1), _INDEX_FRAMESERVEAUDIO)
        Assert.Equal(" -FO=1", _FORCEFILM)
        Assert.Equal(" -DD=3", _AC3)
        Assert.True(FrameServe)
        ' Picking index 0 with the boxes cleared shows that each setting returns to the module's
        ' initial value rather than keeping the earlier one.
        Pick(main, 0, False)
        Assert.Equal(CByte(0), _INDEX_FRAMESERVEAUDIO)
        Assert.Equal(" -FO=0", _FORCEFILM)
        Assert.Equal(" -DD=1", _AC3)
        Assert.False(FrameServe)
        main.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsArtAndOkClosesIt()
        Dim main As New FormMAIN(New String() {})
        main.Show()
        Dim about As FormABOUT = Nothing
        WhileModal(Sub()
                       ' The About form is created inside the click handler, so it is found among
                       ' the open forms; Single fails unless exactly one is open.
                       about = Application.OpenForms.OfType(Of FormABOUT)().Single()
                       about.butABOUT.PerformClick()
                   End Sub)
        main.butABOUT.PerformClick()
        Assert.False(about.Visible)
        Assert.NotNull(about.Icon)
        Assert.All({about.picPAYPAL, about.picEE, about.picWWW, about.picEMAIL}, Sub(p) Assert.NotNull(p.Image))
        main.Close()
    End Sub

    <Fact>
    Public Sub AboutPicturesShiftWhilePressedAndHandTheirLinksToXdgOpen()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim links As String = IO.Path.Combine(folder, "links")
        ' The script appends its first argument to the links file; the link arrives quoted, so $1
        ' holds it whole.
        IO.File.WriteAllText(IO.Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & links & """" & vbLf)
        System.Diagnostics.Process.Start("chmod", "+x " & folder & "/xdg-open").WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim about As New FormABOUT(New FormMAIN(New String() {}))
        about.Show()
        Dim expected As New Dictionary(Of PictureBox, String) From {
            {about.picPAYPAL, "https://www.paypal.com/xclick/business=contact%40maker-site.example&no_note=1&tax=0&currency_code=GBP"},
            {about.picEE, "http://www.evidence-eliminator.com/go.shtml?AFFILIATE_ID"},
            {about.picWWW, "http://www.maker-site.example"},
            {about.picEMAIL, "mailto:contact@maker-site.example"}}
        Dim count As Integer = 0
        For Each pic As PictureBox In expected.Keys
            Dim spot As Drawing.Point = pic.Location
            Raise(pic, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            ' A press shifts the picture one pixel right and down, and the click moves it back.
            Assert.Equal(spot + New Drawing.Size(1, 1), pic.Location)
            Raise(pic, "OnClick", EventArgs.Empty)
            Assert.Equal(spot, pic.Location)
            count += 1
            Dim waited As Integer = 0
            ' xdg-open runs as a separate process, so this polls every 50 ms, up to 5 seconds,
            ' until the count-th line appears.
            While (Not IO.File.Exists(links) OrElse IO.File.ReadAllLines(links).Length < count) AndAlso waited < 100
                Threading.Thread.Sleep(50)
                waited += 1
            End While
            Assert.Equal(expected(pic), IO.File.ReadAllLines(links).Last())
        Next
        about.Close()
        IO.Directory.Delete(folder, True)
    End Sub

    'the protected On... method raises the event as a user's press or release would
    Private Shared Sub Raise(ByVal pic As PictureBox, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(pic, New Object() {e})
    End Sub

End Class
