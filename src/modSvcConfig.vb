''' <summary>
''' Each installed service has its own subkey under HKEY_LOCAL_MACHINE\SOFTWARE\BrimeVan, made by its
''' installer; the subkey's values, named after the boxes of frmSvcConfig, hold its settings.
''' </summary>
Module modSvcConfig

    Public Sub FillDropList(ByVal cboList As ComboBox)
        Using key = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\BrimeVan")
            If key IsNot Nothing Then cboList.Items.AddRange(key.GetSubKeyNames())
        End Using
    End Sub

    Public Sub FillData(ByVal strService As String, ByVal ParamArray txtBoxes() As TextBox)
        Using key = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\BrimeVan\" & strService)
            For Each txtBox As TextBox In txtBoxes
                txtBox.Text = key.GetValue(txtBox.Name, "")
            Next
        End Using
    End Sub

    Public Sub UpdateData(ByVal strService As String, ByVal ParamArray txtBoxes() As TextBox)
        Using key = My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\BrimeVan\" & strService)
            For Each txtBox As TextBox In txtBoxes
                key.SetValue(txtBox.Name, txtBox.Text)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Opens the address in the user's web browser; on Unix through xdg-open.
    ''' </summary>
    Public Sub NewBrowserWin(ByVal strUrl As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", strUrl)
        Else
            Process.Start(strUrl)
        End If
    End Sub
End Module
