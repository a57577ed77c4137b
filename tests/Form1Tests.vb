' Checks Form1 as the program itself builds it: a nested subclass of the application class creates
' the main form, and each test shows it, acts on it, then checks its controls, position or
' lifetime. Each test uses its own form in a Using block, so no state carries between tests.
Imports Xunit

Public Class Form1Tests

    ' The program's start: My.Application makes its main form through OnCreateMainForm.
    Private Class Start
        Inherits Global.Error_871.My.MyApplication

        ''' <summary>
        ''' Subclassing reaches the protected OnCreateMainForm, so the form is made just as at
        ''' startup; the cast throws if MainForm is not a Form1.
        ''' </summary>
        Friend Shared Function MainFormOf() As Global.Error_871.Form1
            Dim app As New Start()
            app.OnCreateMainForm()
            Return CType(app.MainForm, Global.Error_871.Form1)
        End Function
    End Class

    <Fact>
    Public Sub StartOpensForm1WithItsArtAndThePictureBoxHidden()
        Using form = Start.MainFormOf()
            form.Show()
            Assert.True(form.Visible)
            Assert.False(form.PictureBox1.Visible)
            Assert.Equal("Solo", form.Button1.Text)
            Assert.NotNull(form.BackgroundImage)
            Assert.NotNull(form.PictureBox1.BackgroundImage)
            Assert.NotNull(form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub SoloShowsThePictureBoxInFrontAndMovesTheWindowAboutTheScreen()
        Using form = Start.MainFormOf()
            form.Show()
            Dim before = form.Location
            form.Button1.PerformClick()
            Assert.True(form.PictureBox1.Visible)
            ' Index 0 is the front of the z-order.
            Assert.Equal(0, form.Controls.GetChildIndex(form.PictureBox1))
            Assert.True(form.Timer1.Enabled)
            ' Ticks only run while messages are pumped, so the loop pumps them and stops after ten
            ' seconds rather than hang.
            Dim deadline = Date.Now.AddSeconds(10)
            Do While form.Location = before AndAlso Date.Now < deadline
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            Assert.NotEqual(before, form.Location)
            ' Only the top-left corner is checked, against the primary screen.
            Assert.True(My.Computer.Screen.Bounds.Contains(form.Location))
        End Using
    End Sub

    <Fact>
    Public Sub CloseIsCancelledAndTheWindowStays()
        Using form = Start.MainFormOf()
            form.Show()
            form.Close()
            ' A close that went through would leave a non-modal form hidden and disposed.
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.False(form.IsDisposed)
        End Using
    End Sub
End Class
