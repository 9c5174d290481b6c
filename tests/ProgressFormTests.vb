''' <summary>
''' Drives ProgressForm as a caller would: one test checks the shown form's borderless topmost
''' layout on a shared panel, the other sets bar and label from outside and counts Stop clicks
''' through an added handler.
''' </summary>
Public Class ProgressFormTests

    <Fact>
    Public Sub ShownPopupHoldsStatusBarAndStopOnItsPanel()
        Using form As New ProgressForm()
            form.Show()
            Assert.True(form.TopMost)
            Assert.Equal(FormBorderStyle.None, form.FormBorderStyle)
            Assert.Same(form.panelprogress, form.pb.Parent)
            Assert.Same(form.panelprogress, form.btn_stop.Parent)
            Assert.Same(form.panelprogress, form.lblProcessStatus.Parent)
            Assert.True(form.pb.Visible AndAlso form.btn_stop.Visible AndAlso form.lblProcessStatus.Visible)
            ' Bounds are parent-relative, so these comparisons hold only because the checks above
            ' put all three controls on one panel.
            Assert.True(form.btn_stop.Left >= form.pb.Right)
            Assert.True(form.pb.Top >= form.lblProcessStatus.Bottom)
        End Using
    End Sub

    <Fact>
    Public Sub CallerMovesBarSetsStatusAndHearsStop()
        Using form As New ProgressForm()
            Dim stopped = 0
            AddHandler form.btn_stop.Click, Sub() stopped += 1
            form.Show()
            form.pb.Maximum = 3
            form.pb.Value = 2
            form.lblProcessStatus.Text = "two"
            ' Runs queued window messages before the values are read back.
            Application.DoEvents()
            Assert.Equal(2, form.pb.Value)
            Assert.Equal("two", form.lblProcessStatus.Text)
            ' PerformClick raises Click synchronously, so the count is 1 at once.
            form.btn_stop.PerformClick()
            Assert.Equal(1, stopped)
        End Using
    End Sub

End Class
