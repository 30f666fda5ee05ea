''' <summary>
''' About dialog that, on load, fills its caption and info label from the assembly attributes in
''' My.Application.Info, and closes itself when OK is clicked.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        ' Each attribute goes on its own line, with an extra blank line before the description.
        Me.LabelInfo.Text = My.Application.Info.Title & vbCrLf &
            "Version " & My.Application.Info.Version.ToString() & vbCrLf &
            My.Application.Info.Copyright & vbCrLf &
            My.Application.Info.CompanyName & vbCrLf & vbCrLf &
            My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
