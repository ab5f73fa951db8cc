/*
 * Selects a grayscale mode for Render and ExtractIconEx. Their default, lvil_gsclNone (-1), lies
 * outside the 0 to 7 range of the rest.
 */
namespace DorraLor
{
    [System.Runtime.InteropServices.Guid("F57DC253-2EB3-46A0-8C45-AE4B61BD1A14")]
    public enum eILGrayScales
    {
        lvil_gsclBlueGreenMask = 7,
        lvil_gsclBlueMask = 5,
        lvil_gsclCCIR709 = 1,
        lvil_gsclGreenMask = 4,
        lvil_gsclNone = -1,
        lvil_gsclNTSCPAL = 0,
        lvil_gsclRedGreenMask = 6,
        lvil_gsclRedMask = 3,
        lvil_gsclSimpleAvg = 2
    }
}
