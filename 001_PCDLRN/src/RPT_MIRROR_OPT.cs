/*
 * Names three mirror choices, and the default value 0 is RPT_MIRROR_NONE.
 */
namespace PCDLRN
{
    public enum RPT_MIRROR_OPT
    {
        RPT_MIRROR_NONE = 0,
        RPT_MIRROR_HORIZONTAL = 1,
        RPT_MIRROR_VERTICAL = 2,
    }
}
