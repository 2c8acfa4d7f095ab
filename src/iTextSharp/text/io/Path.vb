' Declares an empty Path class in the iTextSharp.text.io namespace.
Namespace iTextSharp.text.io
Class Path
End Class
End Namespace
