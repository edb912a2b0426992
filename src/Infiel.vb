' Activates the program from a typed code: a match against a fixed list rewrites an existing
' marker file in the common application data folder with DateTime.MaxValue, shows a success
' message and hides the activation controls on ProjectForm.
Imports System.IO
Imports System.Environment

Public Class Infiel

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Inputs of 16 characters or fewer fail before any comparison; each accepted code is 19
        ' characters long.
        If TextBox1.Text.Length > 16 Then
            If TextBox1.Text = "1123-1427-1248-7412" Or _
                TextBox1.Text = "5123-4521-5238-7412" Or _
                TextBox1.Text = "4325-2192-4537-1412" Or _
                TextBox1.Text = "8235-2521-3458-1232" Then
                License()
                MsgBox(My.Resources.strActivetedMsg, MsgBoxStyle.Information, My.Resources.strActivated)
                ProjectForm.MenuItem5.Visible = False
                ProjectForm.Button3.Visible = False
            Else
                MsgBox(My.Resources.strIncorrectCode, MsgBoxStyle.Critical, My.Resources.strError)
            End If
        Else
            MsgBox(My.Resources.strIncorrectCode, MsgBoxStyle.Critical, My.Resources.strError)
        End If
    End Sub

    Private Sub License()

        ' If the marker file is absent, nothing is written and no error is raised.
        If File.Exists(GetFolderPath(SpecialFolder.CommonApplicationData) + "\ExpPDFSAMSystem.kje") Then
            Try
                ' The read-only, hidden and system flags are cleared first so the overwrite can
                ' open the file; they are set again once writing ends.
                File.SetAttributes(GetFolderPath(SpecialFolder.CommonApplicationData) + "\ExpPDFSAMSystem.kje", File.GetAttributes(GetFolderPath(SpecialFolder.CommonApplicationData) + "\ExpPDFSAMSystem.kje") And Not (FileAttributes.ReadOnly Or FileAttributes.Hidden Or FileAttributes.System))
                Using sw As New StreamWriter(GetFolderPath(SpecialFolder.CommonApplicationData) + "\ExpPDFSAMSystem.kje", False)
                    sw.WriteLine(DateTime.MaxValue.ToString())
                    sw.Close()
                End Using

                File.SetAttributes(GetFolderPath(SpecialFolder.CommonApplicationData) + "\ExpPDFSAMSystem.kje", FileAttributes.ReadOnly Or FileAttributes.Hidden Or FileAttributes.System)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub

End Class
