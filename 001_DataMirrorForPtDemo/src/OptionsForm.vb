''' <summary>
''' Shows and edits application options kept in the shared Globals and AppSettings objects. Load
''' copies the stored values into the controls while Globals.loadingScreen is set, so the change
''' handlers ignore those assignments. Edits to the two option boxes, folder path or numbers only
''' set the actionOptions flag, and SaveButton_Click writes them back through
''' AppFunctions.PutOptions. The three flag checkboxes instead write AppSettings at once, whether or
''' not Save is pressed.
''' </summary>
Friend NotInheritable Class OptionsForm

    ''' <summary>
    ''' Set by any edit that Save must persist. Save does nothing but close the form while this is
    ''' False.
    ''' </summary>
    Private actionOptions As Boolean = False
    ''' <summary>
    ''' Set only by a folder path change. It makes Save also call
    ''' AuditTrailSync.CloseAndReleaseBtrieve and clear Globals.summaryNeedsUpdate.
    ''' </summary>
    Private gridOptions As Boolean = False

    Private Sub OptionsForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Globals.loadingScreen = True

        ' Refreshes Globals from storage first, so the controls show the saved values rather than
        ' unsaved ones.
        AppFunctions.GetOptions()
        FirstOptionCheckBox.Checked = Globals.Mirror_Update_Sprocs
        SecondOptionCheckBox.Checked = Globals.Show_DataToMirror_Tab
        ' The flag handlers have no loadingScreen guard, so these assignments run them whenever a
        ' value changes.
        FlagOneCheckBox.Checked = AppSettings.Options_Button_Close_Immediately_After_Load
        FlagTwoCheckBox.Checked = AppSettings.include_MirrorMenuItem
        FlagThreeCheckBox.Checked = AppSettings.include_MirrorRunBuildScript

        FolderPathTextBox.Text = Globals.ELVOTIA_Mirror_Folder
        FirstNumberTextBox.Text = Globals.Grid_Col_Len.ToString
        SecondNumberTextBox.Text = Globals.Grid_Alert_Minutes.ToString

        Globals.loadingScreen = False

    End Sub

    Private Sub SecondOptionCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SecondOptionCheckBox.CheckedChanged
        If Globals.loadingScreen Then Return
        actionOptions = True
    End Sub

    Private Sub FirstOptionCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles FirstOptionCheckBox.CheckedChanged
        If Globals.loadingScreen Then Return
        actionOptions = True
    End Sub

    Private Sub FolderPathTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles FolderPathTextBox.TextChanged
        If Globals.loadingScreen Then Return
        actionOptions = True
        gridOptions = True
    End Sub

    Private Sub BrowseButton_Click(sender As Object, e As System.EventArgs) Handles BrowseButton.Click
        If Globals.loadingScreen Then Return
        ' If the dialog is cancelled, the text stays as it was. Otherwise the new text raises
        ' TextChanged, which sets both flags.
        FolderDialog.SelectedPath = FolderPathTextBox.Text
        FolderDialog.Description = "ELVOTIA Mirror Folder"
        If FolderDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FolderPathTextBox.Text = FolderDialog.SelectedPath
        End If
    End Sub

    Private Sub FirstNumberTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles FirstNumberTextBox.TextChanged
        If Globals.loadingScreen Then Return
        ' AndAlso runs FitsInteger only on numeric text. An empty box fails IsNumeric, so clearing
        ' the field shows the message.
        If IsNumeric(FirstNumberTextBox.Text) AndAlso FitsInteger(FirstNumberTextBox.Text) Then
            actionOptions = True
        Else
            MsgBox("Value must be a number.")
            ' The reset raises TextChanged again with valid text. For example, typing "abc"
            ' restores Grid_Col_Len and still sets actionOptions.
            FirstNumberTextBox.Text = Globals.Grid_Col_Len.ToString
        End If
    End Sub

    Private Sub SecondNumberTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles SecondNumberTextBox.TextChanged
        If Globals.loadingScreen Then Return
        If IsNumeric(SecondNumberTextBox.Text) AndAlso FitsInteger(SecondNumberTextBox.Text) Then
            actionOptions = True
        Else
            MsgBox("Value must be a number.")
            SecondNumberTextBox.Text = Globals.Grid_Alert_Minutes.ToString
        End If
    End Sub

    Private Sub SaveButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click
        If actionOptions Then
            actionOptions = False
            Globals.Show_DataToMirror_Tab = SecondOptionCheckBox.Checked
            Globals.Mirror_Update_Sprocs = FirstOptionCheckBox.Checked
            ' TrimEnd drops trailing spaces from the folder path before it is stored.
            Globals.ELVOTIA_Mirror_Folder = FolderPathTextBox.Text.ToString.TrimEnd
            ' IsNumeric accepts "12.5", which CInt rounds to 12. A value outside the Int32 range
            ' is rejected when typed, so it does not reach here.
            Globals.Grid_Col_Len = CInt(FirstNumberTextBox.Text.ToString)
            Globals.Grid_Alert_Minutes = CInt(SecondNumberTextBox.Text.ToString)

            AppFunctions.PutOptions()

            If gridOptions Then
                gridOptions = False
                AuditTrailSync.CloseAndReleaseBtrieve()
                Globals.summaryNeedsUpdate = False
            End If

        End If

        ' The form closes whether or not anything was saved.
        Me.Close()
    End Sub

    Private Sub FlagOneCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles FlagOneCheckBox.CheckedChanged
        AppSettings.Options_Button_Close_Immediately_After_Load = FlagOneCheckBox.Checked
    End Sub

    Private Sub FlagTwoCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles FlagTwoCheckBox.CheckedChanged
        AppSettings.include_MirrorMenuItem = FlagTwoCheckBox.Checked

        ' Passes the new flag value to SetDatabaseAccessMode at once, without waiting for Save.
        AppFunctions.SetDatabaseAccessMode(AppSettings.include_MirrorMenuItem)
    End Sub

    Private Sub FlagThreeCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles FlagThreeCheckBox.CheckedChanged
        AppSettings.include_MirrorRunBuildScript = FlagThreeCheckBox.Checked
    End Sub

    ''' <summary>
    ''' CInt raises OverflowException for numeric text outside the Int32 range, such as
    ''' "3000000000". This reports that case as False.
    ''' </summary>
    Private Shared Function FitsInteger(text As String) As Boolean
        Try
            Dim value As Integer = CInt(text)
            Return True
        Catch ex As OverflowException
            Return False
        End Try
    End Function
End Class
