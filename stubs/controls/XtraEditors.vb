' Stand-in for DevExpress's XtraEditors controls (not served here), on top of Windows Forms
' buttons and text boxes.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Public Class SimpleButton
        Inherits Button
    End Class

    Public Class DropDownButton
        Inherits Button
    End Class

    ' An edit box whose buttons open a multi-line memo of its text.
    Public Class MemoExEdit
        Inherits TextBox

        Public ReadOnly Property Properties As New Repository.RepositoryItemMemoExEdit(Me)
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemMemoExEdit
        Implements ISupportInitialize

        Private ReadOnly edit As MemoExEdit

        Public Sub New(edit As MemoExEdit)
            Me.edit = edit
        End Sub

        Public ReadOnly Property Buttons As New List(Of EditorButton)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each item As EditorButton In Buttons
                Dim button As New Button With {.Dock = DockStyle.Right, .Width = 20, .Text = "..."}
                AddHandler button.Click, AddressOf ShowMemo
                edit.Controls.Add(button)
            Next
        End Sub

        ' Opens the memo under the edit box; what is typed there goes back into the box.
        Private Sub ShowMemo(sender As Object, e As EventArgs)
            Using memo As New Form With {.StartPosition = FormStartPosition.Manual, .Location = edit.PointToScreen(New Point(0, edit.Height)),
                                         .Size = New Size(250, 150), .ShowInTaskbar = False}
                Dim box As New TextBox With {.Multiline = True, .Dock = DockStyle.Fill, .Text = edit.Text}
                memo.Controls.Add(box)
                memo.ShowDialog(edit)
                edit.Text = box.Text
            End Using
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        DropDown = -5
    End Enum

    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
        End Sub
    End Class
End Namespace
