''' <summary>
''' Declares no members of its own here; the tests show it, close it and read its PictureBox1 image.
''' </summary>
Public NotInheritable Class AboutBox2

End Class
