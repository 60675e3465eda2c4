/*
 * Names two groups, and the default value 0 is RSG_USER.
 */
namespace PCDLRN
{
    public enum RS_GROUP
    {
        RSG_USER = 0,
        RSG_MACHINE = 1,
    }
}
