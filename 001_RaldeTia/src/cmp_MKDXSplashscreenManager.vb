' Subclasses DevExpress SplashScreenManager, passing both constructors straight to the base; the
' four-argument form takes the parent form, splash form type and fade-in and fade-out flags.
Imports DevExpress.XtraSplashScreen
Imports System.Windows.Forms
Imports System
Public Class cmp_MKDXSplashscreenManager
    Inherits DevExpress.XtraSplashScreen.SplashScreenManager

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal parentForm As Form, ByVal splashFormType As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean)
        MyBase.New(parentForm, splashFormType, useFadeIn, useFadeOut)
    End Sub

End Class
