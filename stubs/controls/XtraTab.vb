' Stand-in for DevExpress's XtraTab controls (not served here): a Windows Forms TabControl whose
' pages show their Image on their tabs.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Shadows ReadOnly Property TabPages As New XtraTabPageCollection(Me)

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return CType(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' Puts each page's Image into the control's ImageList, so that its tab shows it.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ImageList = New ImageList()
            For Each page As XtraTabPage In TabPages
                If page.Image IsNot Nothing Then
                    ImageList.Images.Add(page.Image)
                    page.ImageIndex = ImageList.Images.Count - 1
                End If
            Next
        End Sub
    End Class

    Public Class XtraTabPageCollection
        Inherits TabControl.TabPageCollection

        Public Sub New(owner As XtraTabControl)
            MyBase.New(owner)
        End Sub

        Public Shadows Function Add(text As String) As XtraTabPage
            Dim page As New XtraTabPage With {.Text = text}
            MyBase.Add(page)
            Return page
        End Function
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Public Property Image As Image
    End Class
End Namespace
