/*
 * Handles the about dialog's button; clicking it hides the form rather than closing it.
 */
namespace TXT转MP3转换器_TXT_to_MP3_1._1;

public sealed partial class Aboutme
{
    private void Aboutme_Load(object sender, global::System.EventArgs e)
    {
    }

    private void OKButton_Click(object sender, global::System.EventArgs e)
    {
        Hide();
    }
}
