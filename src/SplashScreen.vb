Public NotInheritable Class SplashScreen


  Private Sub SplashScreen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    ' The form's Name is the key handed to MDIForm for this removal.
    MDIForm.RemoveForm_FormsLoaded(Me.Name)
  End Sub

  Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    lblRegistrationINFO.Text = ""
    lblWhoBy.Text = "Written By Jane Sample For Sample Software, " + Microsoft.VisualBasic.ChrW(169) + CStr(Microsoft.VisualBasic.Year(Today()))  '169 = Copyright character
    Version.Text = "Version:  " & My.Settings.CurrentVersion

  End Sub

  Private Sub SplashScreen_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown, MainLayoutPanel.MouseDown, ApplicationTitle.MouseDown
  End Sub


End Class
