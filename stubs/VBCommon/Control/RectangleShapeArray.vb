' Stand-in for the maker's VBCommon control library (VBCommon.Control.RectangleShapeArray), written
' from this program's calls: the forms only create it (New()); no shape is ever put in it.
Namespace VBCommon.Control

    Public Class RectangleShapeArray
    End Class

End Namespace
