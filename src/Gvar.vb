''' <summary>
''' Holds the display width and height as shared fields, both zero until assigned.
''' </summary>
Public Class Gvar
    Public Shared ComputerDisplayWidth As Integer = 0
    Public Shared ComputerDisplayHeight As Integer = 0
End Class
