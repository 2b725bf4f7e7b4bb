Namespace TXT转MP3转换器_TXT_to_MP3_1._1
''' <summary>
''' A tab page of Panel_main; Main fills it with white and docks it.
''' </summary>
Public Class UserControl_TTS
    Inherits System.Windows.Forms.UserControl

End Class
End Namespace
