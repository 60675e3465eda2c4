/*
 * Declares empty interfaces and enums in the PCDLRN namespace so that signatures naming these
 * types compile. The interfaces act as opaque reference types passed between callers and handlers.
 * The enums carry whatever integer is cast into them.
 */
namespace PCDLRN
{
    // Types that PCDLRN.exe hands out and takes back, whose interface and GUID no file gives:
    // their members are not known here.

    public interface CadHandle
    {
    }

    public interface CadPointOnSurface
    {
    }

    public interface CadPolyLineOnSurface
    {
    }

    /// <summary>
    /// Because it has no members, any class can implement it; the tests' ExecutedCommand does so to
    /// send a known command through OnObjectExecuted2.
    /// </summary>
    public interface Command
    {
    }

    public interface CommentInputDialog
    {
    }

    public interface ControlPoint
    {
    }

    public interface Page
    {
    }

    public interface Section
    {
    }

    public interface Strategy
    {
    }

    public interface Target
    {
    }

    public interface tool
    {
    }

    // Enums whose values no file names.

    public enum ENUM_BUTTON_TYPE
    {
    }

    /// <summary>
    /// With no named members, a value of any of these enums is either the default 0 or an int cast
    /// to it.
    /// </summary>
    public enum ENUM_CADPRINTOPTIONS
    {
    }

    public enum ENUM_CAD_COLLECTIONS
    {
    }

    public enum ENUM_CAD_GEOMETRY_FILTER_FLAGS
    {
    }

    public enum ENUM_CAD_LINE_INTERSECT_FLAGS
    {
    }

    public enum ENUM_CAD_RESULT
    {
    }

    public enum ENUM_CAD_SURFACE_BOUNDARY_OPTION
    {
    }

    public enum ENUM_CAD_VECTOR_OPTION
    {
    }

    public enum ENUM_DINFO_FIELD_TYPES
    {
    }

    public enum ENUM_DINFO_LOC_AXES
    {
    }

    public enum ENUM_DINFO_TP_AXES
    {
    }

    public enum ENUM_DMIS_OUTPUT_THEOS
    {
    }

    public enum ENUM_DMIS_OVERWRITE
    {
    }

    public enum ENUM_FIELD_TYPES
    {
    }

    public enum FDATA_TYPES
    {
    }

    public enum FHITDATA_TYPES
    {
    }

    public enum FPOINT_TYPES
    {
    }

    public enum FVECTOR_TYPES
    {
    }

    public enum GUESSTYPE
    {
    }

    public enum PAXISTYPE
    {
    }

    public enum PCDFILEPRINTFORMAT
    {
    }

    public enum PCDPRINTFILEMODE
    {
    }

    public enum PCDPRINTLOC
    {
    }

    public enum UNITTYPE
    {
    }
}
