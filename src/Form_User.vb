Imports DevComponents.DotNetBar

''' <summary>
''' A login dialog that collects a user name and password, copies them into Form1's text boxes on
''' confirmation, and keeps Form1's demo panel matched to the license state. On load and again on
''' closing, a ClassLicense20 instance checks the license file. When no valid license file is found,
''' a product-ID panel lets the user enter a key, which is checked before it is written. Typing
''' "admin" in any letter case turns on Form1's debug button.
''' </summary>
Public Class Form_User

   Private Sub Form_User_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
      Me.Text = Form1.Text
      LabelUser.Text = "Benutzer"
      GroupPanelSerialId.Text = "Produkt ID"
      BT_SaveId.Text = "ID speichern"
      Me.TextBoxUser.Text = My.Settings.UserId
      TBRechner.Text = System.Environment.MachineName.ToString
      Dim pLicense As New ClassLicense20
      ' With a valid license file the ID entry is hidden; otherwise it is shown and Form1's demo
      ' panel appears.
      If pLicense.CheckLicenseFile = True Then      '20.05.18
         GroupPanelSerialId.Visible = False
      Else
         GroupPanelSerialId.Visible = True
         Form1.PanelDemo.Visible = True
      End If
   End Sub

   Private Sub Form_User_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
      Dim pLicense As New ClassLicense20
      Dim pDemoVisible As Boolean
      ' The check runs again at close so that a key saved in this session hides Form1's demo
      ' panel.
      pDemoVisible = Not pLicense.CheckLicenseFile             '20.05.18
      Form1.PanelDemo.Visible = pDemoVisible
   End Sub

   Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
      Form1.TextBoxUser.Text = Me.TextBoxUser.Text
      Form1.TextBoxPassword.Text = Me.TextBoxX_Password.Text
      Me.DialogResult = System.Windows.Forms.DialogResult.OK
      Me.Close()
   End Sub

   Private Sub CheckBoxPassword_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPassword.CheckedChanged
      ' When checked, the password shows as plain text; when unchecked, it is masked with "*".
      If CheckBoxPassword.Checked = True Then
         TextBoxX_Password.PasswordChar = ""
      Else
         TextBoxX_Password.PasswordChar = "*"c
      End If
   End Sub

   Private Sub TextBoxUser_Leave(sender As Object, e As System.EventArgs) Handles TextBoxUser.Leave
      ' Only null or empty text is rejected; text that is only spaces passes.
      If String.IsNullOrEmpty(TextBoxUser.Text) Then
         Me.TextBoxUser.BackColor = Color.Red
         MessageBox.Show("Bitte einen Usernamen eingeben!", "User Name", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
         Me.TextBoxUser.BackColor = Color.White
         Me.TextBoxUser.Focus()
      End If
   End Sub

   Private Sub TextBoxUser_TextChanged(sender As Object, e As System.EventArgs) Handles TextBoxUser.TextChanged
      Dim t_user As String
      Dim t_Boolean As Boolean
      t_user = Me.TextBoxUser.Text.ToLower
      ' The text is lowercased first, so "Admin" also enables debug mode, and any other text
      ' clears it.
      If t_user = "admin" Then t_Boolean = True Else t_Boolean = False
      Form1.Button_DebugMode.Checked = t_Boolean     '2019_05_22 
   End Sub

   Private Sub BT_SaveId_Click(sender As Object, e As EventArgs) Handles BT_SaveId.Click
      Dim pLicense As New ClassLicense20
      ' An invalid key is not written, and the dialog closes; the closing handler then leaves
      ' Form1 in demo mode.
      If (pLicense.CheckLicenseValue(TextBoxX_License.Text)) Then
         pLicense.WriteLicense(TextBoxX_License.Text)
         MessageBox.Show("License OK!", "ProductID")
         GroupPanelSerialId.Enabled = False
      Else
         MessageBox.Show("License ERROR!" & vbCrLf & "Software in Demo Mode", "ProductID")
         Me.Close()
      End If
   End Sub

End Class
