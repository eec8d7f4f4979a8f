''' <summary>
''' Has no code of its own, and the main window's menu shows it.
''' </summary>
Public Class frmsm

End Class
