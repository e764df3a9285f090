Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ' Has My.Application create its main form, as the program does at start, and shows it.
    Private Shared Function StartForm1() As f_book.Form1
        Dim app = f_book.My.Application
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form = CType(app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), f_book.Form1)
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsTabs()
        Using form = StartForm1()
            Assert.Equal("FBOOK +", form.Text)
            Assert.Same(form.XtraTabPage2, form.XtraTabControl1.SelectedTabPage)
            Assert.Equal("FACEBOOK - LOADING", form.XtraTabPage2.Text)
            Assert.Equal(0, form.XtraTabPage2.ImageIndex)
            Assert.NotNull(form.XtraTabControl1.ImageList.Images(0))
            Assert.Equal(New TabPage() {form.XtraTabPage2, form.XtraTabPage1, form.XtraTabPage3, form.XtraTabPage4}, form.XtraTabControl1.TabPages.Cast(Of TabPage)())
            Assert.Equal(16, form.Icon.Width)
        End Using
    End Sub
End Class
