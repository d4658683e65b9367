Partial Public Class frmSplash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtKorA As System.Windows.Forms.TextBox
    Friend WithEvents txtKorB As System.Windows.Forms.TextBox
    Friend WithEvents txtSredA As System.Windows.Forms.TextBox
    Friend WithEvents txtDlinA As System.Windows.Forms.TextBox
    Friend WithEvents txtDlinB As System.Windows.Forms.TextBox
    Friend WithEvents txtSeparatA As System.Windows.Forms.TextBox
    Friend WithEvents txtSeparatB As System.Windows.Forms.TextBox
    Friend WithEvents lblVer As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents spsPort As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSredB As System.Windows.Forms.TextBox

End Class
