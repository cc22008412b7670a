// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.Data.Mask.
// NumericMaskManager only names the mask kind in MaskSettings.Set; masks are not enforced.
namespace DevExpress.Data.Mask
{
    public class NumericMaskManager { }
}
