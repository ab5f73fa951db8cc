/*
 * Three distinct int constants, where -16777216 is 0xFF000000 and -1 sets all 32 bits.
 */
namespace DorraLor
{
    [System.Runtime.InteropServices.Guid("97AA08D6-BC4B-4273-880B-E56FE089BCD0")]
    public enum eILConstants
    {
        lvil_HIGH_COLOR = 0xffff00,
        lvil_TRUE_COLOR = -16777216,
        lvil_TRUE_COLOR_ALPHA = -1
    }
}
