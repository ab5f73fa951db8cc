/*
 * Declares the managed view of a COM image-list control and its collection objects, so .NET code
 * can call them through COM interop without bodies of its own. Each underscored interface lists
 * the calls that one COM interface exposes. The matching interface without the underscore reuses
 * that Guid and names a coclass, so C# code can write new on it. A caller takes the control's
 * ImageLists collection from _lvImageList, adds or imports cImageList objects through it, and
 * walks any collection with foreach through GetEnumerator. Most parameters are passed by reference
 * both ways, so the control can write back into the caller's variables.
 */
namespace DorraLor
{
    // The control's type library is not at hand, so every Guid in this file is a new one made for
    // it, but for cListImages, which takes the Guid of _cListImages from Interop.DorraLor.cs.
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.GuidAttribute("B8951F8E-CBA4-4B4B-94FC-7BF03AABFC24")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    public interface _IItemData
    {
        /// <summary>
        /// The runtime supplies the body of every InternalCall member by forwarding the call to the
        /// COM object, which is why none has an implementation here. The BSTR result arrives as a
        /// managed string. DataName and oID are ref with In and Out, so whatever values the control
        /// leaves in them replace the caller's variables after the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(64)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_ClassDataString(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref DorraLor.eDataNames DataName, 
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int oID);

        /// <summary>
        /// Takes the same DataName and oID pair as get_ClassDataString plus a value p2. p2 travels
        /// in only, as a BSTR, while the two keys are still passed by reference both ways.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(64)]
        void set_ClassDataString(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref DorraLor.eDataNames DataName, 
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int oID, 
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The result is marshalled as a VARIANT (UnmanagedType.Struct), so it arrives as whatever
        /// boxed managed type the variant held, or as null for an empty variant. Callers must test
        /// or cast it before use.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_ClassDataObject(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref DorraLor.eDataNames DataName, 
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int oID);
    }

    /// <summary>
    /// Each property of a list image is declared as an explicit get_ and set_ method rather than a
    /// C# property. Each pair shares one DispId, which marks the two as the read and write halves
    /// of a single COM property.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.GuidAttribute("FFCFE760-2D44-4C47-B5CC-D3D421C4B9EF")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    public interface _cListImage : global::System.Collections.IEnumerable
    {
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_Key();

        /// <summary>
        /// The new key is passed by reference, so after the call the caller's variable holds
        /// whatever string the control leaves in it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Key(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Index crosses as a 32-bit integer (I4). Here the getter is declared before the setter,
        /// the reverse of _cImageList, and each interface must keep its own order.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int get_Index();

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Index(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int p0);

        /// <summary>
        /// Tag follows the same get and set pattern as Key, with its own shared DispId, and is also
        /// a BSTR.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_Tag();

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Tag(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// EnumeratorToEnumVariantMarshaler wraps the COM enumerator the control returns in a
        /// managed IEnumerator. Because the interface inherits IEnumerable, foreach over a list
        /// image compiles and walks whatever the control enumerates.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(-4)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(64)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, " +
            "CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50" +
            "a3a")]
        global::System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Shares _cListImage's Guid and adds no members, so both names refer to one COM interface. The
    /// CoClass attribute makes new cListImage() create a cListImageClass and return it cast to this
    /// interface.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.GuidAttribute("FFCFE760-2D44-4C47-B5CC-D3D421C4B9EF")]
    [global::System.Runtime.InteropServices.CoClassAttribute(typeof(DorraLor.cListImageClass))]
    public interface cListImage : DorraLor._cListImage
    {
    }

    /// <summary>
    /// Same pattern for the collection: new cListImages() creates a cListImagesClass, and all
    /// members come from _cListImages.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.GuidAttribute("1BCB6D44-8FFC-43EB-A5BB-5F86C005C162")]
    [global::System.Runtime.InteropServices.CoClassAttribute(typeof(DorraLor.cListImagesClass))]
    public interface cListImages : DorraLor._cListImages
    {
    }

    /// <summary>
    /// Same Key, Index and enumeration shape as _cListImage, but without Tag and with its own
    /// DispIds. InteropTests checks that these DispIds match the ones on cImageListClass wherever
    /// both sides carry one.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.GuidAttribute("794A1EF9-86B5-4CBF-A9F0-D4F56B4F8BD5")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    public interface _cImageList : global::System.Collections.IEnumerable
    {
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string get_Key();

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Key(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Unlike _cListImage, set_Index comes before get_Index here. Members of a ComImport
        /// interface take vtable slots in declaration order, so swapping these two to match the
        /// other interface would send each call to the other's slot.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Index(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int p0);

        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int get_Index();

        /// <summary>
        /// Enumerates the images of one list through the same marshaler as
        /// _cListImage.GetEnumerator.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(-4)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(64)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, " +
            "CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50" +
            "a3a")]
        global::System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// The type that _cImageLists.Add and ImportImageList return; new cImageList() creates a
    /// cImageListClass.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.GuidAttribute("794A1EF9-86B5-4CBF-A9F0-D4F56B4F8BD5")]
    [global::System.Runtime.InteropServices.CoClassAttribute(typeof(DorraLor.cImageListClass))]
    public interface cImageList : DorraLor._cImageList
    {
    }

    /// <summary>
    /// The collection of image lists. Besides the Compression flag, it handles membership, queries
    /// and moving whole lists in and out as arrays.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.GuidAttribute("EF550C31-4538-49F2-9D5B-140D312DF045")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    public interface _cImageLists : global::System.Collections.IEnumerable
    {
        /// <summary>
        /// With no MarshalAs, a bool in a COM interface method travels as a VARIANT_BOOL. The
        /// setter precedes the getter, and, as with Index in _cImageList, that order fixes their
        /// vtable slots.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Compression(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool p0);

        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_Compression();

        /// <summary>
        /// From Clear on, the methods carry consecutive DispIds in declaration order, 1610809351
        /// for Clear up to 1610809358 for ImageSizesFromStream. Inserting or moving a method shifts
        /// the vtable slots of every method after it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Clear();

        /// <summary>
        /// Index is a VARIANT passed by reference, so any boxed value, such as an int or a string,
        /// reaches the control as is. This interface puts no limit on which types the control
        /// accepts.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Remove(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Index);

        /// <summary>
        /// Both sizes go in by value, unlike most calls in this interface. The count is computed by
        /// the control and comes back as an I4.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int MaxImages(
            [global::System.Runtime.InteropServices.InAttribute()] int imageWidth, 
            [global::System.Runtime.InteropServices.InAttribute()] int imageHeight);

        /// <summary>
        /// Width, Height and Key go in by value, and the new list comes back as an interface
        /// pointer. InitImageCount defaults to 1, and C# copies that default into each call that
        /// omits it, so changing it here affects only callers compiled afterwards.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        DorraLor.cImageList Add(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)] int Width, 
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)] int Height, 
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Key, 
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)] int InitImageCount = 1);

        /// <summary>
        /// Returns an I4 rather than a bool, so callers compare the result as a number. The key
        /// goes by reference both ways.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int IsKeyAssigned(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Key);

        /// <summary>
        /// inData is a SAFEARRAY passed by reference, so the control can replace the array the
        /// caller holds. Key carries OptionalAttribute, which lets COM and late-bound callers leave
        /// it out.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        DorraLor.cImageList ImportImageList(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref global::System.Array inData, 
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] [global::System.Runtime.InteropServices.OptionalAttribute()] ref string Key);

        /// <summary>
        /// Index is a VARIANT, as in Remove. outData comes back through the same ref parameter, so
        /// after the call the caller's variable holds whatever array the control left there,
        /// alongside the bool result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ExportImageList(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Index, 
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref global::System.Array outData);

        /// <summary>
        /// Both arrays are passed by reference, so arraySizes can be filled or replaced by the
        /// control, while the I4 result comes back separately.
        /// </summary>
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809358)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ImageSizesFromStream(
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref global::System.Array inStream, 
            [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref global::System.Array arraySizes);

        /// <summary>
        /// Enumerates the lists in this collection through the same marshaler as the other
        /// GetEnumerator methods.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(-4)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(64)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, " +
            "CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50" +
            "a3a")]
        global::System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// The collection type that _lvImageList.ImageLists returns; new cImageLists() creates a
    /// cImageListsClass.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.GuidAttribute("EF550C31-4538-49F2-9D5B-140D312DF045")]
    [global::System.Runtime.InteropServices.CoClassAttribute(typeof(DorraLor.cImageListsClass))]
    public interface cImageLists : DorraLor._cImageLists
    {
    }

    /// <summary>
    /// The control's own interface. ImageLists is a real C# property here rather than a get_
    /// method, and it has no setter, so the collection can be read through this interface but not
    /// replaced.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.GuidAttribute("8362576A-6372-4AD6-BBCD-2F05B8723EB4")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(4304)]
    public interface _lvImageList
    {
        [global::System.Runtime.InteropServices.DispIdAttribute(0)]
        DorraLor.cImageLists ImageLists
        {
            // The getter returns an interface pointer (UnmanagedType.Interface), which interop
            // wraps as a cImageLists.
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
    }

    /// <summary>
    /// Declared dispatch-only, so any member added here would be reached through IDispatch by its
    /// DispId rather than by a vtable slot, and declaration order would not matter.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport()]
    [global::System.Runtime.InteropServices.GuidAttribute("46F1631C-6336-4C09-ADEA-23233B65ED58")]
    [global::System.Runtime.InteropServices.InterfaceTypeAttribute(global::System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(4112)]
    public interface __lvImageList
    {
    }
}
