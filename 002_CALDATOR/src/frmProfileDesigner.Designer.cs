namespace CALDATOR
{
    public partial class frmProfileDesigner
    {
    }
}
