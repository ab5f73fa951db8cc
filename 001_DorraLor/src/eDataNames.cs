/*
 * Chooses, by int code, which value the ClassData accessors of cListImagesClass read or write.
 */
namespace DorraLor
{
    [System.Runtime.InteropServices.Guid("122C3859-E03F-434D-9FE1-F76965241B0E")]
    public enum eDataNames
    {
        eData_EnumItem = 9,
        eData_EnumNext = 8,
        eData_EnumReset = 7,
        eData_GDItoken = 5,
        eData_Height = 3,
        eData_Index = 1,
        eData_Key = 0,
        eData_MaxImgCount = 6,
        eData_Tag = 4,
        eData_Width = 2
    }
}
