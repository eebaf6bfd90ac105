' Stand-in for DevExpress (the bonus skins assembly, loaded by name): registers its skin names.
Namespace DevExpress.UserSkins
  Public NotInheritable Class BonusSkins
    Public Shared Sub Register()
      For Each name As String In {"Caramel", "Coffee", "Dark Side", "Pumpkin", "Springtime"}
        Skins.SkinManager.Default.RegisterSkin(name)
      Next
    End Sub
  End Class
End Namespace
