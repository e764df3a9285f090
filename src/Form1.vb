' Tracks one browser control: each completed navigation writes its URL into a tab caption and a
' label, and load progress steps a progress bar.
Imports DevExpress

Public Class Form1

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        XtraTabControl1.TabPages.Add("New Session")


    End Sub

    Private Sub WebBrowser1_Navigated(sender As System.Object, e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated


        ' AbsolutePath drops scheme and host, so the caption shows only the path, for example
        ' "/home.php".
        XtraTabPage2.Text = "Facebook - " + WebBrowser1.Url.AbsolutePath

        KryptonLabel1.Text = "ALPHA RELEASE 0.3 - " + WebBrowser1.Url.AbsoluteUri


    End Sub

    Private Sub WebBrowser1_ProgressChanged(sender As System.Object, e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        If e.CurrentProgress < e.MaximumProgress Then
            ' Steps ignore the reported percentage; if the bar fills mid-load it wraps to its
            ' minimum and keeps stepping.
            If ProgressBar1.Value < ProgressBar1.Maximum Then
                ProgressBar1.PerformStep()
            Else
                ProgressBar1.Value = ProgressBar1.Minimum
            End If
        Else
            ProgressBar1.Value = ProgressBar1.Minimum
        End If

    End Sub
End Class
