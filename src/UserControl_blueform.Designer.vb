Namespace TXT转MP3转换器_TXT_to_MP3_1._1
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_blueform
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl_blueform))
        Me.Panel_top = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'Panel_top
        '
        Me.Panel_top.BackgroundImage = CType(resources.GetObject("Panel_top.BackgroundImage"), System.Drawing.Image)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(645, 30)
        Me.Panel_top.TabIndex = 0
        '
        'UserControl_blueform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel_top)
        Me.Name = "UserControl_blueform"
        Me.Size = New System.Drawing.Size(645, 367)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_top As System.Windows.Forms.Panel

End Class
End Namespace
