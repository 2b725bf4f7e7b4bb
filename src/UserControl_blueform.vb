' Declares a class with no members, so it adds no behavior.
Namespace TXT转MP3转换器_TXT_to_MP3_1._1
Public Class UserControl_blueform

End Class
End Namespace
