''' <summary>
''' Switches one masked text box between five input masks, shows the active mask in a label and
''' returns focus to the box. Only Button5 sets a Date validating type, which the Validating handler
''' uses to warn about an invalid date.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        mskTextBox.UseSystemPasswordChar = False
        ' Clearing the type stops the Validating handler from testing entries under this mask,
        ' such as a time like 12:30, as dates.
        mskTextBox.ValidatingType = Nothing
        mskTextBox.Mask = "00:00"
        lblmascaraAtiva.Text = mskTextBox.Mask
        mskTextBox.Focus()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        mskTextBox.UseSystemPasswordChar = False
        mskTextBox.ValidatingType = Nothing
        ' A 9 is an optional digit, while a 0, as in the other masks, requires one.
        mskTextBox.Mask = "99999-999"
        lblmascaraAtiva.Text = mskTextBox.Mask
        mskTextBox.Focus()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        mskTextBox.UseSystemPasswordChar = False
        mskTextBox.ValidatingType = Nothing
        mskTextBox.Mask = "$999,999.00"
        lblmascaraAtiva.Text = mskTextBox.Mask
        mskTextBox.Focus()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        mskTextBox.UseSystemPasswordChar = False
        mskTextBox.ValidatingType = Nothing
        mskTextBox.Mask = "00/00/0000"
        lblmascaraAtiva.Text = mskTextBox.Mask
        mskTextBox.Focus()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Unlike the other four buttons, this leaves UseSystemPasswordChar unchanged.
        mskTextBox.ValidatingType = GetType(Date)
        mskTextBox.Mask = "00/00/0000"
        lblmascaraAtiva.Text = mskTextBox.Mask
        mskTextBox.Focus()
    End Sub

    ' Mono's MaskedTextBox never raises TypeValidationCompleted, so the date is checked here.
    Private Sub mskTextBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles mskTextBox.Validating
        ' A set ValidatingType is the only switch for this check. The tooltip shows for 3000 ms,
        ' but e.Cancel stays False, so focus still leaves the box.
        If mskTextBox.ValidatingType IsNot Nothing AndAlso Not IsDate(mskTextBox.Text) Then
            ToolTip1.Show("Data inválida", mskTextBox, 3000)
        End If
    End Sub
End Class
