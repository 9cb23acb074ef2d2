/*
 * Declares the COM interface for a collection of Voicemail objects with add, remove by index,
 * clear and enumerate. Unlike the user collection it exposes no Count or indexer, so reading its
 * contents goes through GetEnumerator.
 */
namespace SKYPE4COMLib
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("21494848-BBD5-4192-BE32-57D1A19D8E94"), TypeLibType(0x10c0), ComImport]
    public interface IVoicemailCollection : IEnumerable
    {
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Add([In, MarshalAs(UnmanagedType.Interface)] Voicemail pItem);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void Remove([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        void RemoveAll();
        /// <summary>
        /// The custom marshaler turns the IEnumVARIANT returned under DispId -4 into an
        /// IEnumerator, which lets foreach walk the voicemails.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();
    }
}
