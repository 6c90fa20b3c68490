''' <summary>
''' Tests of the jobs of Form1, each on a shown form as the program opens it. Buttons are pressed
''' with PerformClick, which under Mono works only once the form is shown.
''' </summary>
Public Class Form1Tests

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartShowsTheWindowWithItsBannerAndIcon()
        Using form As Form1 = ShownForm()
            Assert.True(form.Visible)
            Assert.Equal("Miles To Kilometers", form.Text)
            Assert.Equal(New System.Drawing.Size(450, 50), form.PictureBox1.Image.Size)
            Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Form1))
            Assert.Equal(CType(resources.GetObject("$this.Icon"), System.Drawing.Icon).Size, form.Icon.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertShowsTheKilometresOfTheTypedMiles()
        Using form As Form1 = ShownForm()
            form.TextBox1.Text = "25"
            form.Button1.PerformClick()
            Assert.Equal("40.23", form.TextBox2.Text)

            ' Text that matches no entry clears the previous result.
            form.TextBox1.Text = "25.5"
            form.Button1.PerformClick()
            Assert.Equal("", form.TextBox2.Text)

            ' 320 to 342 stand twice in the table; both blocks give the same value.
            form.TextBox1.Text = "330"
            form.Button1.PerformClick()
            Assert.Equal("531.08", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertAbove400ShowsTheMessageAndClearsTheResult()
        Using form As Form1 = ShownForm()
            form.TextBox1.Text = "25"
            form.Button1.PerformClick()
            form.TextBox1.Text = "401"

            ' The message box is modal: a timer started before the click closes it.
            Dim messageShown As Boolean = False
            Using timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick,
                    Sub()
                        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                            If open IsNot form Then
                                messageShown = True
                                open.Close()
                            End If
                        Next
                    End Sub
                timer.Start()
                form.Button1.PerformClick()
            End Using

            Assert.True(messageShown)
            Assert.Equal("", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PresetButtonShowsItsKilometresWhateverTextBox1Holds()
        Using form As Form1 = ShownForm()
            form.TextBox1.Text = "25"
            form.Button3.PerformClick()
            Assert.Equal("804.67", form.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LinkOpensTheRepairShopPageAndTheProgramStaysOpen()
        ' The stand-in for the browser, stubs/ on the PATH, writes the URL to this file.
        Dim log As String = System.IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("BROWSER_STUB_LOG", log)
        Using form As Form1 = ShownForm()
            Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            onLinkClicked.Invoke(form.LinkLabel1, New Object() {New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0))})

            For wait As Integer = 1 To 50
                If System.IO.File.ReadAllText(log) <> "" Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal("http://www.repairshop.example", System.IO.File.ReadAllText(log).Trim())
            Assert.True(form.Visible)
        End Using
        System.IO.File.Delete(log)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim form As Form1 = ShownForm()
        form.Button2.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
