Public Class AboutForm

    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim S As String
        S = My.Application.Info.ProductName & " Ver."
        ' Minor and build are joined with no dot between them.
        S = S & My.Application.Info.Version.Major & "." & _
            My.Application.Info.Version.Minor & My.Application.Info.Version.Build
        If My.Application.Info.Version.Revision > 0 Then
            S = S & Convert.ToChar(96 + My.Application.Info.Version.Revision)
        End If
        Me.ProductNameLabel.Text = S
        Me.CopyrightLabel.Text = My.Application.Info.Copyright
        ' Unlike the other labels, this notice is a fixed string and is not read from the
        ' assembly's info.
        Me.AtlusLabel.Text = "「真・女神転生」は、株式会社アトラスの登録商標です。"
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Close()
    End Sub
End Class
