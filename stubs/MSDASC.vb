' Stand-in for MSDASC, the Windows data link dialog (a COM library not to be had here): a small
' dialog that edits the connection's ConnectionString and returns True on OK.
Namespace Global.MSDASC

    Public Interface DataLinks
        Function PromptEdit(ByRef ppADOConnection As Object) As Boolean
    End Interface

    Public Class DataLinksClass
        Implements DataLinks

        Public Function PromptEdit(ByRef ppADOConnection As Object) As Boolean Implements DataLinks.PromptEdit
            Using dialog As New Form, text As New TextBox, ok As New Button, cancel As New Button
                dialog.Text = "Data Link Properties"
                dialog.ClientSize = New Size(480, 72)
                text.Name = "ConnectionString"
                text.SetBounds(8, 8, 464, 20)
                text.Text = ppADOConnection.ConnectionString
                ok.Text = "OK"
                ok.DialogResult = DialogResult.OK
                ok.SetBounds(316, 40, 75, 23)
                cancel.Text = "Cancel"
                cancel.DialogResult = DialogResult.Cancel
                cancel.SetBounds(397, 40, 75, 23)
                dialog.Controls.AddRange(New Control() {text, ok, cancel})
                dialog.AcceptButton = ok
                dialog.CancelButton = cancel
                If dialog.ShowDialog() <> DialogResult.OK Then Return False
                ppADOConnection.ConnectionString = text.Text
                Return True
            End Using
        End Function
    End Class

End Namespace
