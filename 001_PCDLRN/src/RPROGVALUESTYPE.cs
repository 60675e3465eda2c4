/*
 * Names ten integer codes, numbered 1 to 10.
 */
namespace PCDLRN
{
    /// <summary>
    /// Numbering starts at 1, so default(RPROGVALUESTYPE), which is 0, matches no named member.
    /// </summary>
    public enum RPROGVALUESTYPE
    {
        PCD_ROTTABLEANGLE = 1,
        PCD_PROBERADIUS = 2,
        PCD_DIMPLACES = 3,
        PCD_FLYRADIUS = 4,
        PCD_AUTOTRIGDISTANCE = 5,
        PCD_TABLETOL = 6,
        PCD_MANRETRACT = 7,
        PCD_MEASSCALE = 8,
        PCD_PH9WARNDELTA = 9,
        PCD_VALISYSERRTIMEOUT = 10,
    }
}
