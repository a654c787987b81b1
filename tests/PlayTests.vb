''' <summary>
''' Clicks the start picture and checks three things: the play notice appeared, it was hidden again
''' afterwards, and the main window stayed enabled. The first test plays each melody with a duration
''' of 1. The second test uses an overflowing duration and counts any other window that opens as the
''' error report.
''' </summary>
Public Class PlayTests

    ''' <summary>
    ''' A PictureBox has no PerformClick, so the protected OnClick method is called through
    ''' reflection instead.
    ''' </summary>
    Private Shared ReadOnly StartClick As Reflection.MethodInfo =
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)

    <Fact>
    Public Sub EachPlayShowsTheNoticeAndLeavesTheMainWindowEnabled()
        Dim main = Global.JalroRa.My.MyProject.Forms.frmMain
        main.Show()
        main.cboDuration.Text = "1"
        For Each melody In {main.radLow, main.radHi}
            melody.Checked = True
            Dim notice = Global.JalroRa.My.MyProject.Forms.frmPlay
            Dim shown = False
            ' The notice is shown and hidden inside one call, so this records whether it was ever
            ' visible.
            AddHandler notice.VisibleChanged, Sub() shown = shown OrElse notice.Visible
            StartClick.Invoke(main.picStart, {EventArgs.Empty})
            Assert.True(shown)
            Assert.False(notice.Visible)
            Assert.True(main.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub AnOverflowingDurationIsReportedAndTheNoticeStillCloses()
        Dim main = Global.JalroRa.My.MyProject.Forms.frmMain
        main.Show()
        main.cboDuration.Text = "99999999"
        Dim reported = False
        ' The timer fires only while the click is pumping messages, so it finds the report box and
        ' closes it.
        Dim dismiss As New Timer With {.Interval = 300}
        AddHandler dismiss.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If Not TypeOf box Is Global.JalroRa.frmMain AndAlso Not TypeOf box Is Global.JalroRa.frmPlay Then
                        reported = True
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        dismiss.Start()
        StartClick.Invoke(main.picStart, {EventArgs.Empty})
        dismiss.Stop()
        Assert.True(reported)
        Assert.False(Global.JalroRa.My.MyProject.Forms.frmPlay.Visible)
        Assert.True(main.Enabled)
    End Sub
End Class
