' Defines a user control whose Load event handler runs no code.
Namespace TXT转MP3转换器_TXT_to_MP3_1._1
Public Class UserControl_tool


    Private Sub UserControl_tool_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
