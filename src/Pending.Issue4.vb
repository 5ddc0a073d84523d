' Temporary declarations so the build compiles while this issue is worked on; replaced by the real forms.
Public Class LoginForm
    Inherits Form
    Friend WithEvents Label5 As New Label
    Friend WithEvents Label6 As New Label
    Friend WithEvents Label8 As New Label
End Class
