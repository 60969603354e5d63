''' <summary>
''' Lets the user configure an installed service chosen from a drop list, but acts only on entries
''' whose lowercased text matches "*local time syn*". Load clears and disables four text boxes and
''' their labels, then fills cboInstalled with FillDropList. Picking a matching entry relabels and
''' enables the first three fields, and FillData then loads their current values. Finish checks the
''' interval, saves through UpdateData and closes the form.
''' </summary>
Public Class frmSvcConfig

    Private Sub frmSvcConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt01.Text = ""
        txt02.Text = ""
        txt03.Text = ""
        txt04.Text = ""
        lbl01.Text = "-"
        lbl02.Text = "-"
        lbl03.Text = "-"
        lbl04.Text = "-"
        txt01.Enabled = False
        txt02.Enabled = False
        txt03.Enabled = False
        txt04.Enabled = False
        lbl01.Enabled = False
        lbl02.Enabled = False
        lbl03.Enabled = False
        lbl04.Enabled = False
        Call FillDropList(cboInstalled)
    End Sub

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        ' When nothing is selected or the entry doesn't match, Finish does nothing and the form
        ' stays open.
        If LCase(cboInstalled.SelectedItem) Like "*local time syn*" Then
            If IsNumeric(txt02.Text) Then
                ' The text is converted to a number for the comparison, so "0.5" or "-3" is
                ' rejected while "1.5" passes.
                If txt02.Text >= 1 Then
                    ' UpdateData receives the text box controls themselves rather than their text.
                    UpdateData(cboInstalled.SelectedItem, txt01, txt02, txt03, txt04)
                Else
                    MsgBox("Your Time Interval must be a number representing the number of minutes between updates.", MsgBoxStyle.Critical, "Entry Error...")
                    txt02.Focus()
                    txt02.SelectAll()
                    Exit Sub
                End If
            Else
                MsgBox("Your Time Interval must be a number representing the number of minutes between updates.", MsgBoxStyle.Critical, "Entry Error...")
                txt02.Focus()
                txt02.SelectAll()
                Exit Sub
            End If

            ' Reached only after the save, because each validation failure exits earlier.
            Me.Close()

        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub

    Private Sub cboInstalled_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInstalled.SelectedIndexChanged

        ' Only the first three fields are enabled here, though txt04 is still passed to FillData.
        If LCase(cboInstalled.SelectedItem) Like "*local time syn*" Then
            lbl01.Text = "Target Computer Name (ex: eng22)"
            lbl02.Text = "Time Interval (Minutes between updates)"
            lbl03.Text = "Registration Code (ex: 1RAAJ-39...)"
            txt01.Text = ""
            txt02.Text = ""
            txt03.Text = ""
            lbl01.Enabled = True
            lbl02.Enabled = True
            lbl03.Enabled = True
            txt01.Enabled = True
            txt02.Enabled = True
            txt03.Enabled = True
            ' Runs after the fields are cleared, so any values FillData writes replace the blanks.
            Call FillData(cboInstalled.SelectedItem, txt01, txt02, txt03, txt04)
            txt01.Focus()
        End If
    End Sub

    Private Sub btnLicCodes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLicCodes.Click
        Call NewBrowserWin("http://www.shop.example")
    End Sub
End Class
