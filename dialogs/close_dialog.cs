/*
 * Applies the close prompt's choice to the owning form, then closes the prompt.
 */
namespace TXT转MP3转换器_TXT_to_MP3_1._1;

public partial class Close_Dialog
{
    private void Button1_Click(object sender, global::System.EventArgs e)
    {
        // Owner must be set; the first option only hides it, the second closes it.
        if (RadioButton1.Checked)
        {
            Owner.Hide();
            Hide();
            DialogResult = global::System.Windows.Forms.DialogResult.OK;
        }
        else
        {
            Owner.Close();
            DialogResult = global::System.Windows.Forms.DialogResult.Cancel;
        }
        Close();
    }
}
