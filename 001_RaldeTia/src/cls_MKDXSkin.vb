Imports System.Reflection
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.UserSkins

Public Class cls_MKDXSkin

    ''' <summary>
    ''' Loads the BonusSkin. THis feature needs to be called only once per application!
    ''' </summary>
    ''' <param name="BonusSkin_AssemblyString">If you specify this parameter, please make sure you add a reference to the skin assembly first.</param>
    Public Shared Sub Load_Bonus_Skin(Optional ByVal BonusSkin_AssemblyString As String = "DevExpress.BonusSkins")
        'Load the skin library to the global skin manager.
        'This statement creates the mechanism that allows all DevExpress controls to access the library skins.
        ' Specify the assembly containing skins.
        Dim BonusAsm As Assembly = Assembly.Load(BonusSkin_AssemblyString)
        SkinManager.Default.RegisterAssembly(BonusAsm)

        'Let Skins manage the visual styles of the forms.
        SkinManager.EnableFormSkins()

        'The Bonus Skins are available in the DevExpress.UserSkins library.
        BonusSkins.Register()
    End Sub

    ''' <summary>
    ''' Loads a certain skin
    ''' </summary>
    ''' <param name="skinname">
    ''' Valid skin names: "Office 2010 Black","Office 2010 Blue","Office 2010 Silver", Dark Side,Money Twins,Metropolis,Metropolis Dark,Darkroom,Seven Classic,Seven,Lilian,Foggy,Sharp Plus,Sharp,McSkin,Office 2013
    ''' </param>
    Public Shared Sub LoadSkin(skinname As String)
        ' Changes the default look and feel, which every control that follows the default picks
        ' up.
        UserLookAndFeel.Default.SetSkinStyle(skinname)
    End Sub

End Class
