''' <summary>
''' Shows the KOEO and KOER fault text from strKOEOFaults and strKOERFaults, and saves both boxes,
''' lowercased, as two lines of a chosen file.
''' </summary>
Public Class FormFaults

    ''' <summary>
    ''' Load runs once per form instance, so hiding and reshowing the form keeps edited text rather
    ''' than rereading the strings.
    ''' </summary>
    Private Sub FormFaults_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtKOEOfaults.Text = strKOEOFaults
        txtKOERfaults.Text = strKOERFaults
        cmdSave.Select()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Hide()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If (SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            Dim strPath As String
            strPath = SaveFileDialog1.FileName

            ' Deleting first makes AppendText start an empty file, so an existing file is
            ' replaced, not extended.
            If System.IO.File.Exists(strPath) Then
                System.IO.File.Delete(strPath)
            End If

            Dim sw As IO.StreamWriter = IO.File.AppendText(strPath)


            Try
                sw.WriteLine(txtKOEOfaults.Text.ToLower)
                sw.WriteLine(txtKOERfaults.Text.ToLower)
            Finally
                sw.Close()
            End Try

        End If
    End Sub

End Class
