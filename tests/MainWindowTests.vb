' Mono's Windows Forms is not safe to drive from two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests

    <Fact>
    Public Sub OpensCollapsedWithItsImagesAndIcon()
        ' Both tests use the shared default instance of the main window, so each test's first
        ' assertions depend on the width the other one leaves behind.
        Dim main = Global.JalroRa.My.MyProject.Forms.frmMain
        main.Show()
        Assert.Equal(261, main.Width)
        Assert.Equal(">", main.btnDoor.Text)
        Assert.Equal(New Size(179, 197), main.PictureBox1.Image.Size)
        Assert.Equal(New Size(116, 116), main.picStart.Image.Size)
        Assert.Equal(16, main.Icon.Width)
    End Sub

    <Fact>
    Public Sub DoorOpensAndClosesTheSidePanel()
        Dim main = Global.JalroRa.My.MyProject.Forms.frmMain
        main.Show()
        ' Opening the door widens the form from 261 to 465 pixels, which is 204 more, and turns
        ' the arrow to point back.
        main.btnDoor.PerformClick()
        Assert.Equal(465, main.Width)
        Assert.Equal("<", main.btnDoor.Text)
        main.btnDoor.PerformClick()
        Assert.Equal(261, main.Width)
        Assert.Equal(">", main.btnDoor.Text)
    End Sub
End Class
