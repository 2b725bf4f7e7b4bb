namespace TXT转MP3转换器_TXT_to_MP3_1._1;

[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
public partial class Close_Dialog : global::System.Windows.Forms.Form
{
    [global::System.Diagnostics.DebuggerNonUserCode()]
    public Close_Dialog()
    {
        //此调用是 Windows 窗体设计器所必需的。
        InitializeComponent();
    }

    //Form 重写 dispose 以清理组件列表。
    [global::System.Diagnostics.DebuggerNonUserCode()]
    protected override void Dispose(bool disposing)
    {
        try
        {
            if (disposing && components is not null)
                components.Dispose();
        }
        finally
        {
            base.Dispose(disposing);
        }
    }

    private global::System.ComponentModel.IContainer components;

    // 注意: 以下过程是 Windows 窗体设计器所必需的
    // 可以使用 Windows 窗体设计器修改它。
    // 不要使用代码编辑器修改它。
    [global::System.Diagnostics.DebuggerStepThrough()]
    private void InitializeComponent()
    {
        RadioButton1 = new global::System.Windows.Forms.RadioButton();
        RadioButton2 = new global::System.Windows.Forms.RadioButton();
        Button1 = new global::System.Windows.Forms.Button();
        Label1 = new global::System.Windows.Forms.Label();
        SuspendLayout();
        // 
        // RadioButton1
        // 
        RadioButton1.AutoSize = true;
        RadioButton1.Location = new global::System.Drawing.Point(12, 40);
        RadioButton1.Name = "RadioButton1";
        RadioButton1.Size = new global::System.Drawing.Size(107, 16);
        RadioButton1.TabIndex = 0;
        RadioButton1.TabStop = true;
        RadioButton1.Text = "最小化（推荐）";
        RadioButton1.UseVisualStyleBackColor = true;
        // 
        // RadioButton2
        // 
        RadioButton2.AutoSize = true;
        RadioButton2.Location = new global::System.Drawing.Point(142, 40);
        RadioButton2.Name = "RadioButton2";
        RadioButton2.Size = new global::System.Drawing.Size(71, 16);
        RadioButton2.TabIndex = 1;
        RadioButton2.TabStop = true;
        RadioButton2.Text = "直接退出";
        RadioButton2.UseVisualStyleBackColor = true;
        // 
        // Button1
        // 
        Button1.Location = new global::System.Drawing.Point(69, 67);
        Button1.Name = "Button1";
        Button1.Size = new global::System.Drawing.Size(102, 23);
        Button1.TabIndex = 3;
        Button1.Text = "确定";
        Button1.UseVisualStyleBackColor = true;
        // 
        // Label1
        // 
        Label1.AutoSize = true;
        Label1.Location = new global::System.Drawing.Point(24, 9);
        Label1.Name = "Label1";
        Label1.Size = new global::System.Drawing.Size(161, 12);
        Label1.TabIndex = 4;
        Label1.Text = "文件转换中，是否退出程序？";
        // 
        // Close_Dialog
        // 
        AutoScaleDimensions = new global::System.Drawing.SizeF(6.0f, 12.0f);
        AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
        ClientSize = new global::System.Drawing.Size(254, 102);
        Controls.Add(Label1);
        Controls.Add(Button1);
        Controls.Add(RadioButton2);
        Controls.Add(RadioButton1);
        FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.FixedDialog;
        MaximizeBox = false;
        MinimizeBox = false;
        Name = "Close_Dialog";
        ShowInTaskbar = false;
        StartPosition = global::System.Windows.Forms.FormStartPosition.CenterParent;
        Text = "友情提醒";
        ResumeLayout(false);
        PerformLayout();
    }

    private global::System.Windows.Forms.RadioButton _RadioButton1;

    internal virtual global::System.Windows.Forms.RadioButton RadioButton1
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _RadioButton1;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _RadioButton1 = value;
        }
    }

    private global::System.Windows.Forms.RadioButton _RadioButton2;

    internal virtual global::System.Windows.Forms.RadioButton RadioButton2
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _RadioButton2;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _RadioButton2 = value;
        }
    }

    private global::System.Windows.Forms.Button _Button1;

    internal virtual global::System.Windows.Forms.Button Button1
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Button1;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            if (_Button1 is not null)
                _Button1.Click -= Button1_Click;
            _Button1 = value;
            if (_Button1 is not null)
                _Button1.Click += Button1_Click;
        }
    }

    private global::System.Windows.Forms.Label _Label1;

    internal virtual global::System.Windows.Forms.Label Label1
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _Label1;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _Label1 = value;
        }
    }
}
