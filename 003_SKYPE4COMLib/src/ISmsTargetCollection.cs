/*
 * Declares the COM interface that .NET code uses to edit a collection of SmsTarget objects. Each
 * call is passed by the runtime wrapper to the underlying COM object, and a call that fails raises
 * an exception rather than returning an error code.
 */
namespace SKYPE4COMLib
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("A2365EF3-4805-4DD3-A9D4-1A8AE3E17D84"), TypeLibType(0x10c0), ComImport]
    public interface ISmsTargetCollection : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        void Add([In, MarshalAs(UnmanagedType.Interface)] SmsTarget pItem);
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Remove([In] int Index);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RemoveAll();
        /// <summary>
        /// DispId -4 marks this as the COM enumerator member. The custom marshaler wraps the
        /// returned IEnumVARIANT so that foreach can walk the targets.
        /// </summary>
        [DispId(-4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();
    }
}
