''' <summary>
''' Secondary window; Form1's Messenger item shows it and navigates its WebBrowser1.
''' </summary>
Public Class Form2

End Class
