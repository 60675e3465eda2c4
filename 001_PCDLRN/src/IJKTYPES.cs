/*
 * Three explicit, consecutive codes, 608 to 610, each named as a vector kind.
 */
namespace PCDLRN {
    public enum IJKTYPES {
        
        PCD__VECTOR = 608,
        
        PCD_SLOTVECTOR = 609,
        
        PCD_SURFACEVECTOR = 610,
    }
}
