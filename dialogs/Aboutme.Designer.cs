namespace TXT转MP3转换器_TXT_to_MP3_1._1;

[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
public sealed partial class Aboutme : global::System.Windows.Forms.Form
{

    [global::System.Diagnostics.DebuggerNonUserCode()]
    public Aboutme()
    {
        Load += Aboutme_Load;
        //此调用是 Windows 窗体设计器必需的。
        InitializeComponent();
    }

    /// <summary>
    /// 清理所有正在使用的资源。
    /// </summary>
    /// <param name="disposing">如果应释放托管资源，为 true；否则为 false。</param>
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

    // 注意: 以下过程是 Windows 窗体设计器所必需的
    // 可以使用 Windows 窗体设计器修改它。
    // 不要使用代码编辑器修改它。
    internal global::System.Windows.Forms.TableLayoutPanel TableLayoutPanel
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _TableLayoutPanel;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _TableLayoutPanel = value;
        }
    }

    internal global::System.Windows.Forms.PictureBox LogoPictureBox
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _LogoPictureBox;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _LogoPictureBox = value;
        }
    }

    internal global::System.Windows.Forms.Label LabelProductName
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _LabelProductName;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _LabelProductName = value;
        }
    }

    internal global::System.Windows.Forms.Label LabelVersion
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _LabelVersion;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _LabelVersion = value;
        }
    }

    internal global::System.Windows.Forms.Label LabelCompanyName
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _LabelCompanyName;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _LabelCompanyName = value;
        }
    }

    internal global::System.Windows.Forms.TextBox TextBoxDescription
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _TextBoxDescription;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _TextBoxDescription = value;
        }
    }

    internal global::System.Windows.Forms.Button OKButton
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _OKButton;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            if (_OKButton is not null)
                _OKButton.Click -= OKButton_Click;
            _OKButton = value;
            if (_OKButton is not null)
                _OKButton.Click += OKButton_Click;
        }
    }

    internal global::System.Windows.Forms.Label LabelCopyright
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        get
        {
            return _LabelCopyright;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        [global::System.Diagnostics.DebuggerNonUserCode()]
        set
        {
            _LabelCopyright = value;
        }
    }

    [global::System.Diagnostics.DebuggerStepThrough()]
    private void InitializeComponent()
    {
        var resources = new System.ComponentModel.ComponentResourceManager(typeof(Aboutme));
        TableLayoutPanel = new System.Windows.Forms.TableLayoutPanel();
        LogoPictureBox = new System.Windows.Forms.PictureBox();
        LabelProductName = new System.Windows.Forms.Label();
        LabelVersion = new System.Windows.Forms.Label();
        LabelCopyright = new System.Windows.Forms.Label();
        LabelCompanyName = new System.Windows.Forms.Label();
        TextBoxDescription = new System.Windows.Forms.TextBox();
        OKButton = new System.Windows.Forms.Button();
        TableLayoutPanel.SuspendLayout();
        ((System.ComponentModel.ISupportInitialize)LogoPictureBox).BeginInit();
        SuspendLayout();
        // 
        // TableLayoutPanel
        // 
        TableLayoutPanel.ColumnCount = 2;
        TableLayoutPanel.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0f));
        TableLayoutPanel.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0f));
        TableLayoutPanel.Controls.Add(LogoPictureBox, 0, 0);
        TableLayoutPanel.Controls.Add(LabelProductName, 1, 0);
        TableLayoutPanel.Controls.Add(LabelVersion, 1, 1);
        TableLayoutPanel.Controls.Add(LabelCopyright, 1, 2);
        TableLayoutPanel.Controls.Add(LabelCompanyName, 1, 3);
        TableLayoutPanel.Controls.Add(TextBoxDescription, 1, 4);
        TableLayoutPanel.Controls.Add(OKButton, 1, 5);
        TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill;
        TableLayoutPanel.Location = new System.Drawing.Point(9, 8);
        TableLayoutPanel.Name = "TableLayoutPanel";
        TableLayoutPanel.RowCount = 6;
        TableLayoutPanel.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0f));
        TableLayoutPanel.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0f));
        TableLayoutPanel.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0f));
        TableLayoutPanel.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0f));
        TableLayoutPanel.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0f));
        TableLayoutPanel.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0f));
        TableLayoutPanel.Size = new System.Drawing.Size(396, 239);
        TableLayoutPanel.TabIndex = 0;
        // 
        // LogoPictureBox
        // 
        LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill;
        LogoPictureBox.Image = (System.Drawing.Image)resources.GetObject("LogoPictureBox.Image");
        LogoPictureBox.Location = new System.Drawing.Point(3, 3);
        LogoPictureBox.Name = "LogoPictureBox";
        TableLayoutPanel.SetRowSpan(LogoPictureBox, 6);
        LogoPictureBox.Size = new System.Drawing.Size(124, 233);
        LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
        LogoPictureBox.TabIndex = 0;
        LogoPictureBox.TabStop = false;
        // 
        // LabelProductName
        // 
        LabelProductName.Dock = System.Windows.Forms.DockStyle.Fill;
        LabelProductName.Location = new System.Drawing.Point(136, 0);
        LabelProductName.Margin = new System.Windows.Forms.Padding(6, 0, 3, 0);
        LabelProductName.MaximumSize = new System.Drawing.Size(0, 16);
        LabelProductName.Name = "LabelProductName";
        LabelProductName.Size = new System.Drawing.Size(257, 16);
        LabelProductName.TabIndex = 0;
        LabelProductName.Text = "产品名称:天傲TXT转MP3格式转换器";
        LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
        // 
        // LabelVersion
        // 
        LabelVersion.Dock = System.Windows.Forms.DockStyle.Fill;
        LabelVersion.Location = new System.Drawing.Point(136, 23);
        LabelVersion.Margin = new System.Windows.Forms.Padding(6, 0, 3, 0);
        LabelVersion.MaximumSize = new System.Drawing.Size(0, 16);
        LabelVersion.Name = "LabelVersion";
        LabelVersion.Size = new System.Drawing.Size(257, 16);
        LabelVersion.TabIndex = 0;
        LabelVersion.Text = "版本:1.1";
        LabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
        // 
        // LabelCopyright
        // 
        LabelCopyright.Dock = System.Windows.Forms.DockStyle.Fill;
        LabelCopyright.Location = new System.Drawing.Point(136, 46);
        LabelCopyright.Margin = new System.Windows.Forms.Padding(6, 0, 3, 0);
        LabelCopyright.MaximumSize = new System.Drawing.Size(0, 16);
        LabelCopyright.Name = "LabelCopyright";
        LabelCopyright.Size = new System.Drawing.Size(257, 16);
        LabelCopyright.TabIndex = 0;
        LabelCopyright.Text = "版权:lorvono";
        LabelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
        // 
        // LabelCompanyName
        // 
        LabelCompanyName.Dock = System.Windows.Forms.DockStyle.Fill;
        LabelCompanyName.Location = new System.Drawing.Point(136, 69);
        LabelCompanyName.Margin = new System.Windows.Forms.Padding(6, 0, 3, 0);
        LabelCompanyName.MaximumSize = new System.Drawing.Size(0, 16);
        LabelCompanyName.Name = "LabelCompanyName";
        LabelCompanyName.Size = new System.Drawing.Size(257, 16);
        LabelCompanyName.TabIndex = 0;
        LabelCompanyName.Text = "公司名称:天傲设计小组";
        LabelCompanyName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
        // 
        // TextBoxDescription
        // 
        TextBoxDescription.Dock = System.Windows.Forms.DockStyle.Fill;
        TextBoxDescription.Location = new System.Drawing.Point(136, 95);
        TextBoxDescription.Margin = new System.Windows.Forms.Padding(6, 3, 3, 3);
        TextBoxDescription.Multiline = true;
        TextBoxDescription.Name = "TextBoxDescription";
        TextBoxDescription.ReadOnly = true;
        TextBoxDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both;
        TextBoxDescription.Size = new System.Drawing.Size(257, 113);
        TextBoxDescription.TabIndex = 0;
        TextBoxDescription.TabStop = false;
        TextBoxDescription.Text = "说明 :\r\n天傲TXT转MP3格式转换器，英文名称：MP3 to TXT。\r\n\r\n版权所有，侵权必究！";
        // 
        // OKButton
        // 
        OKButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right;
        OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel;
        OKButton.Location = new System.Drawing.Point(318, 215);
        OKButton.Name = "OKButton";
        OKButton.Size = new System.Drawing.Size(75, 21);
        OKButton.TabIndex = 0;
        OKButton.Text = "确定(&O)";
        // 
        // Aboutme
        // 
        AutoScaleDimensions = new System.Drawing.SizeF(6.0f, 12.0f);
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
        CancelButton = OKButton;
        ClientSize = new System.Drawing.Size(414, 255);
        Controls.Add(TableLayoutPanel);
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
        MaximizeBox = false;
        MinimizeBox = false;
        Name = "Aboutme";
        Padding = new System.Windows.Forms.Padding(9, 8, 9, 8);
        ShowInTaskbar = false;
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
        Text = "关于我们";
        TableLayoutPanel.ResumeLayout(false);
        TableLayoutPanel.PerformLayout();
        ((System.ComponentModel.ISupportInitialize)LogoPictureBox).EndInit();
        ResumeLayout(false);
    }

    private global::System.Windows.Forms.TableLayoutPanel _TableLayoutPanel;
    private global::System.Windows.Forms.PictureBox _LogoPictureBox;
    private global::System.Windows.Forms.Label _LabelProductName;
    private global::System.Windows.Forms.Label _LabelVersion;
    private global::System.Windows.Forms.Label _LabelCompanyName;
    private global::System.Windows.Forms.TextBox _TextBoxDescription;
    private global::System.Windows.Forms.Button _OKButton;
    private global::System.Windows.Forms.Label _LabelCopyright;
    private global::System.ComponentModel.IContainer components;
}
