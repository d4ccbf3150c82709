''' <summary>
''' Checks two shared helpers of fanjie on a shown form: ClickButton raises Click once for an
''' enabled Button and not at all for a disabled one, HideControl clears Visible, and a non-Button
''' makes ClickButton throw InvalidCastException.
''' </summary>
Public Class FanjieTests

    <Fact>
    Public Sub ClickButtonClicksOnlyAnEnabledButtonAndHideControlHides()
        Using form As New fanjie()
            Dim button As New Button()
            form.Controls.Add(button)
            ' Showing the form first means Visible reads False only because of HideControl.
            form.Show()
            Dim clicks As Integer = 0
            AddHandler button.Click, Sub(sender, e) clicks += 1

            fanjie.ClickButton(button)
            Assert.Equal(1, clicks)

            button.Enabled = False
            fanjie.ClickButton(button)
            Assert.Equal(1, clicks)

            fanjie.HideControl(button)
            Assert.False(button.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClickButtonRejectsANonButton()
        Assert.Throws(Of InvalidCastException)(Sub() fanjie.ClickButton(New Label()))
    End Sub

End Class
