''' <summary>
''' Window opened from the main menu; its TextBox1 text begins "What's New".
''' </summary>
Public Class WhatsNew
End Class
