/*
 * Names two access levels, and the default value 0 is RSA_ADMINISTRATOR.
 */
namespace PCDLRN
{
    public enum RS_ACCESS
    {
        RSA_ADMINISTRATOR = 0,
        RSA_USER = 1,
    }
}
