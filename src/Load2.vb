''' <summary>
''' The scans count a file as a hit when Load2.TextBox9's text contains its uppercase hex MD5.
''' </summary>
Public Class Load2

End Class
