Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim blnReady As Boolean = False

    Private buttonGradientColor1 As Color = Color.White
    Private buttonGradientColor2 As Color = Color.LightGray

    Dim clsGP As New clsGPIO

    Dim intQueryDigitalInputsCount As Integer = 0

    Public strDigitalInputSelect As String = String.Empty

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal; the container stays Nothing when the
        ' designer adds none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on both paths, including finalization.
        MyBase.Dispose(disposing)
    End Sub

End Class
