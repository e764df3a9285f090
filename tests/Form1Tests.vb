Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test builds the main form the way the application would at start and disposes of it through
''' Using, so no form or browser outlives its test.
''' </summary>
Public Class Form1Tests

    ' Has My.Application create its main form, as the program does at start, and shows it.
    Private Shared Function StartForm1() As f_book.Form1
        Dim app = f_book.My.Application
        ' OnCreateMainForm and MainForm are non-public members of the application object, so they
        ' are reached through reflection; the method must run first, since it is what fills
        ' MainForm.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form = CType(app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), f_book.Form1)
        form.Show()
        Return form
    End Function

    ' Runs the message loop until the browser's load under way ends.
    Private Shared Sub WaitForLoad(form As f_book.Form1)
        Dim loaded = False
        ' The lambda captures the local, so the loop below sees the flag flip; each call adds its
        ' own handler with its own flag.
        AddHandler form.WebBrowser1.DocumentCompleted, Sub() loaded = True
        Dim timeout = Date.Now.AddSeconds(10)
        ' After ten seconds the wait ends without failing, so a load that never completes shows up
        ' as a failed assertion afterwards instead of a hang.
        Do Until loaded OrElse Date.Now > timeout
            Application.DoEvents()
        Loop
    End Sub

    <Fact>
    Public Sub StartOpensForm1WithItsTabs()
        Using form = StartForm1()
            Assert.Equal("FBOOK +", form.Text)
            Assert.Same(form.XtraTabPage2, form.XtraTabControl1.SelectedTabPage)
            Assert.Equal("FACEBOOK - LOADING", form.XtraTabPage2.Text)
            ' EndInit hands out image indexes in page order, and XtraTabPage2 is the first page,
            ' so its image takes index 0.
            Assert.Equal(0, form.XtraTabPage2.ImageIndex)
            Assert.NotNull(form.XtraTabControl1.ImageList.Images(0))
            Assert.Equal(New TabPage() {form.XtraTabPage2, form.XtraTabPage1, form.XtraTabPage3, form.XtraTabPage4}, form.XtraTabControl1.TabPages.Cast(Of TabPage)())
            Assert.NotSame(New Form().Icon, form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub NavigationNamesTheTabAndLabel()
        Using form = StartForm1()
            WaitForLoad(form)
            Assert.Equal("Facebook - /", form.XtraTabControl1.SelectedTabPage.Text)
            Assert.Equal("ALPHA RELEASE 0.3 - http://facebook.com/", form.KryptonLabel1.Text)
            ' Selecting another page before navigating shows that the title still goes to
            ' XtraTabPage2, whichever tab is selected.
            form.XtraTabControl1.SelectedTabPage = form.XtraTabPage1
            form.WebBrowser1.Navigate("http://facebook.com/groups/feed")
            WaitForLoad(form)
            Assert.Equal("Facebook - /groups/feed", form.XtraTabPage2.Text)
            Assert.Equal("XtraTabPage1", form.XtraTabPage1.Text)
            Assert.Equal("ALPHA RELEASE 0.3 - http://facebook.com/groups/feed", form.KryptonLabel1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ProgressStepsWrapsAndEmpties()
        Using form = StartForm1()
            Dim values As New List(Of Integer)
            AddHandler form.WebBrowser1.ProgressChanged, Sub() values.Add(form.ProgressBar1.Value)
            WaitForLoad(form)
            ' The bar climbs by 10 to 100, wraps to 0, climbs again to 80, and ends at 0.
            Assert.Equal({10, 20, 30, 40, 50, 60, 70, 80, 90, 100, 0, 10, 20, 30, 40, 50, 60, 70, 80, 0}, values)
        End Using
    End Sub

    <Fact>
    Public Sub NewSessionAddsATab()
        Using form = StartForm1()
            ' Each click appends one New Session tab after the four designed pages.
            form.SimpleButton1.PerformClick()
            form.SimpleButton1.PerformClick()
            Assert.Equal({"FACEBOOK - LOADING", "XtraTabPage1", "XtraTabPage3", "XtraTabPage4", "New Session", "New Session"},
                         form.XtraTabControl1.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text))
        End Using
    End Sub
End Class
