/*
 * Exposes a COM image-list object to .NET as a runtime callable wrapper, and no logic runs in
 * managed code. Every member is an extern InternalCall stub, so the interop layer forwards each
 * call to the COM object. Images enter through the six AddImage_ methods, each returning a
 * cListImage for the new entry, and leave through Remove or Clear. Render, RenderRange and the two
 * icon extractors read them back out. Items are addressed by an Index passed as a VARIANT, so the
 * COM side decides how a number or a string is matched. Strings travel as BSTRs, and ref
 * parameters are two-way, so the callee may overwrite the caller's variable.
 */
namespace DorraLor
{
    /// <summary>
    /// With ComImport and a class GUID, `new cListImagesClass()` asks COM to create the coclass
    /// rather than allocating a managed object. ClassInterfaceType.None means no class interface is
    /// generated, so dispatch goes through the listed interfaces. Implementing IEnumerable lets
    /// foreach reach GetEnumerator.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.Guid("8305C6DD-0D48-4587-B0B5-8E84E66E9154")]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class cListImagesClass : _cListImages, cListImages, _IItemData, System.Collections.IEnumerable
    {
        /// <summary>
        /// Index may be omitted to leave the placement to the COM object. The defaults for Key,
        /// Tag, iconBitDepth and Scaled are C# compile-time defaults copied into each caller, so
        /// changing them here only affects callers that are recompiled.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030008)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern cListImage AddImage_fromFile([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Key = "", [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Tag = "", [System.Runtime.InteropServices.In] int iconBitDepth = 32, [System.Runtime.InteropServices.In] bool Scaled = true);
        /// <summary>
        /// inStream is a ref SAFEARRAY marked In/Out, so the COM side may replace the array the
        /// caller holds. streamStart and streamLength default to 0, and what a zero length means is
        /// left to the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030009)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern cListImage AddImage_fromStream([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref System.Array inStream, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Key = "", [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Tag = "", [System.Runtime.InteropServices.In] int streamStart = 0, [System.Runtime.InteropServices.In] int streamLength = 0, [System.Runtime.InteropServices.In] int iconBitDepth = 32, [System.Runtime.InteropServices.In] bool Scaled = true);
        /// <summary>
        /// ResIndex and ResSection go as VARIANTs, so either a number or a string can be passed.
        /// VBglobal is passed by reference as a raw IUnknown pointer. The trailing parameters and
        /// their defaults match AddImage_fromStream.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000a)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern cListImage AddImage_fromResource([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object ResIndex, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object ResSection, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] ref object VBglobal, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Key = "", [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Tag = "", [System.Runtime.InteropServices.In] int streamStart = 0, [System.Runtime.InteropServices.In] int streamLength = 0, [System.Runtime.InteropServices.In] int iconBitDepth = 32, [System.Runtime.InteropServices.In] bool Scaled = true);
        /// <summary>
        /// Picture is an interface pointer passed by reference, so the COM side may hand back a
        /// different picture object. Unlike the file, stream and resource variants, there is no
        /// iconBitDepth parameter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000b)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern cListImage AddImage_fromStdPicture([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref stdole.StdPicture Picture, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Key = "", [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Tag = "", [System.Runtime.InteropServices.In] bool Scaled = true);
        /// <summary>
        /// Handle is a 32-bit int passed by reference and marked In/Out, so the caller's variable
        /// may be changed on return. Placement and labelling parameters are the same as in the
        /// other AddImage_ methods.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000c)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern cListImage AddImage_fromHandle([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref int Handle, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Key = "", [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Tag = "", [System.Runtime.InteropServices.In] bool Scaled = true);
        /// <summary>
        /// Takes no source argument at all, only the Index, Key, Tag and Scaled parameters that
        /// every AddImage_ method shares.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000d)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern cListImage AddImage_fromClipBoard([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Key = "", [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Tag = "", [System.Runtime.InteropServices.In] bool Scaled = true);
        /// <summary>
        /// The eight geometry parameters are [Optional] ints with no default value, so any that are
        /// omitted arrive as 0. For example, Render(ref idx, dc) sends destX through srcHeight as
        /// 0, Opacity 100, grayScale lvil_gsclNone (-1), LightAdjustment 0, Angle 0 and
        /// CenterOnDestXY false. Index is ref, so the COM side may rewrite it. The bool result
        /// comes straight from the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000e)]
        public virtual extern bool Render([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Index, [System.Runtime.InteropServices.In] int destinationDC, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] int destX, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] int destY, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] int destWidth, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] int destHeight, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] int SrcX, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] int SrcY, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] int srcWidth, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] int srcHeight, [System.Runtime.InteropServices.In] int Opacity = 100, [System.Runtime.InteropServices.In] eILGrayScales grayScale = eILGrayScales.lvil_gsclNone, [System.Runtime.InteropServices.In] float LightAdjustment = 0f, [System.Runtime.InteropServices.In] float Angle = 0f, [System.Runtime.InteropServices.In] bool CenterOnDestXY = false);
        /// <summary>
        /// Unlike Render, every geometry value here is required, and the start and stop indexes are
        /// passed by value as VARIANTs. destinationDC is a ref int, so its value may come back
        /// changed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x6003000f)]
        public virtual extern void RenderRange([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object StartIndex, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object StopIndex, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref int destinationDC, [System.Runtime.InteropServices.In] int destX, [System.Runtime.InteropServices.In] int destY, [System.Runtime.InteropServices.In] int imageWidth, [System.Runtime.InteropServices.In] int imageHeight);
        /// <summary>
        /// The int result and the optional ref Rtn_BitDepth are both filled by the COM object. If
        /// Rtn_BitDepth is omitted, whatever is written back is dropped.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030010)]
        public virtual extern int ExtractIcon([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Index, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int Rtn_BitDepth);
        /// <summary>
        /// The defaults here are declared with DefaultParameterValue attributes instead of "=
        /// value" syntax, and callers see the same effect. Omitted mirror flags are false, Opacity
        /// is 100 and grayScale is lvil_gsclNone. The three trailing ref ints are In/Out slots the
        /// COM side may write.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030011)]
        public virtual extern int ExtractIconEx([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Index, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue(false)] bool MirrorAxisX, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue(false)] bool MirrorAxisY, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue(100)] int Opacity, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue(eILGrayScales.lvil_gsclNone)] eILGrayScales grayScale, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue(0f)] float LightAdjustment, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Optional] [System.Runtime.InteropServices.DefaultParameterValue(0f)] float Angle, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int Rtn_iconWidth, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int Rtn_iconHeight, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.Optional] ref int Rtn_BitDepth);
        /// <summary>
        /// set_DelayLoaded and get_DelayLoaded share DispId 0x68030007 and are marked SpecialName,
        /// which pairs them as the setter and getter of one DelayLoaded property. The setter takes
        /// its value by ref.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x68030007)]
        [System.Runtime.CompilerServices.SpecialName]
        [method: System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public extern virtual void set_DelayLoaded([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref bool p0);
        /// <summary>
        /// There is no backing field in managed code, so each read goes to the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0x68030007)]
        [System.Runtime.CompilerServices.SpecialName]
        [method: System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public extern virtual bool get_DelayLoaded();
        /// <summary>
        /// Nothing is returned. A failure reported by the COM object surfaces only as an exception
        /// raised by the interop layer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030012)]
        public virtual extern void Clear();
        /// <summary>
        /// Index is a ref VARIANT and takes the same number-or-key form as the Index used by the
        /// AddImage_ methods.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030013)]
        public virtual extern void Remove([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Index);
        /// <summary>
        /// The result is an int rather than a bool, and its meaning is set by the COM object. Key
        /// is passed by ref as a BSTR, so the string the caller holds may be replaced.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(0x60030014)]
        public virtual extern int IsKeyAssigned([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Key);
        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM. The custom marshaler wraps the IEnumVARIANT
        /// returned by COM in an IEnumerator, which is what makes foreach over this class work.
        /// FRestricted hides the member from type-library browsers.
        /// </summary>
        [System.Runtime.InteropServices.DispId(-4)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [method: System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public extern virtual System.Collections.IEnumerator GetEnumerator();
        /// <summary>
        /// get_ClassDataString and set_ClassDataString form one indexed property keyed by DataName
        /// and oID. Both keys are passed by ref, and the getter returns a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [method: System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public extern virtual string get_ClassDataString([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref eDataNames DataName, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref int oID);
        /// <summary>
        /// The new value arrives in p2 as a BSTR, after the same two ref keys the getter takes.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.SpecialName]
        [method: System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public extern virtual void set_ClassDataString([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref eDataNames DataName, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref int oID, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);
        /// <summary>
        /// This accessor has no setter here and, unlike the string pair, is not restricted. Its
        /// VARIANT result arrives as a plain object whose type depends on the COM side.
        /// </summary>
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [method: System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public extern virtual object get_ClassDataObject([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref eDataNames DataName, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref int oID);
    }
}
