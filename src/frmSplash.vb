' Fills the splash screen's label with the product title, version and credit lines when the form
' loads.
Imports CalEEMod.Globals

Public Class frmSplash

    Private Sub frmSplash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The version line comes from GetDisplayedVersion at load time, and ControlChars.NewLine
        ' breaks the text into separate label lines.
        CopyrightLabel.Text = "California Emission Estimator Model (CalEEMod) ®" + ControlChars.NewLine + "Version " + GetDisplayedVersion() + ControlChars.NewLine + "Copyright ® 2016 Example Association." + ControlChars.NewLine + "Developed by Contoso Labs, a division of Fabrikam Group." + ControlChars.NewLine + "Developed in collaboration with Northwind District and other California" + ControlChars.NewLine + "Air Districts."
    End Sub
End Class
