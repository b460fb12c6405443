' Stand-in for the licensing library's licence form. The licence server always refuses, so the
' form only says so: No (the user will not register, and the program ends at start) or Close.
Namespace QlmLicenseLib

    Public Class QlmLicenseFrm
        Inherits Form

        Private ReadOnly validator As QLM.LicenseValidator
        Friend WithEvents lblMessage As Label
        Friend WithEvents btnNo As Button
        Friend WithEvents btnClose As Button

        Public Sub New(ByVal validator As QLM.LicenseValidator)
            Me.validator = validator

            lblMessage = New Label With {
                .Location = New Point(12, 12),
                .Size = New Size(360, 60),
                .Text = "This copy could not be registered because no license server is reachable." &
                    Environment.NewLine & Environment.NewLine &
                    "Choose No if you will not register: the program then ends."}
            btnNo = New Button With {
                .Location = New Point(216, 84),
                .Size = New Size(75, 23),
                .Text = "No",
                .DialogResult = DialogResult.No}
            btnClose = New Button With {
                .Location = New Point(297, 84),
                .Size = New Size(75, 23),
                .Text = "Close",
                .DialogResult = DialogResult.Cancel}

            Controls.Add(lblMessage)
            Controls.Add(btnNo)
            Controls.Add(btnClose)
            CancelButton = btnClose
            ClientSize = New Size(384, 119)
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen
            Text = "License"
        End Sub

    End Class

End Namespace
