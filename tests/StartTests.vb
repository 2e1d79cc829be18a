' Makes the main form as the program's start does: My.MyApplication.OnCreateMainForm.
Friend Class StartedApplication
    Inherits URL外链资源批量抓取工具.My.MyApplication

    ''' <summary>
    ''' OnCreateMainForm is reached through this subclass; it sets MainForm, which is then handed
    ''' back.
    ''' </summary>
    Public Function CreateMainForm() As System.Windows.Forms.Form
        OnCreateMainForm()
        Return MainForm
    End Function
End Class

Public Class StartTests

    <Fact>
    Public Sub MainFormIsForm3LaidOutWithItsImagesAndIcon()
        ' The assignment fails if the main form is not a Form3.
        Dim form As Form3 = New StartedApplication().CreateMainForm()
        Assert.NotNull(form.Icon)
        Assert.Equal("运行状态输出", form.GroupBox1.Text)
        ' TextBox2 must sit inside GroupBox1, and start inside Panel1.
        Assert.Same(form.GroupBox1, form.TextBox2.Parent)
        Assert.Contains(form.start, form.Panel1.Controls.Cast(Of Object))
        For Each box In {form.PictureBox1, form.PictureBox2, form.PictureBox3, form.PictureBox4,
                         form.PictureBox5, form.PictureBox6, form.PictureBox7, form.PictureBox8}
            Assert.NotNull(box.Image)
        Next
        Assert.Equal(New System.Drawing.Size(190, 85), form.PictureBox1.Size)
        Assert.Equal(New System.Drawing.Size(834, 85), form.PictureBox2.Size)
        Assert.NotNull(form.Panel1.BackgroundImage)
        ' The form is never shown, so it is disposed here to free its handles and images.
        form.Dispose()
    End Sub
End Class
