/*
 * Wraps a COM collection of Chat objects for .NET code. The class is a ComImport with a Guid, so
 * constructing it creates that COM object. The runtime forwards each extern member to that object,
 * and no state lives on the managed side. Add, Remove and RemoveAll change the list the COM object
 * holds, and GetEnumerator supports foreach.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SKYPE4COMLib
{
  [ComImport]
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [ClassInterface(ClassInterfaceType.None)]
  [Guid("15B6FEE5-5FB3-4071-AC1F-7AEDC0E2A6BB")]
  public class ChatCollectionClass : IChatCollection, ChatCollection, IEnumerable
  {
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(2)]
    public virtual extern void Add([In] [MarshalAs(UnmanagedType.Interface)] Chat pItem);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(3)]
    public virtual extern void Remove([In] int Index);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(4)]
    public virtual extern void RemoveAll();

    /// <summary>
    /// DispId -4 marks the COM enumerator member, and the marshaler turns the IEnumVARIANT it
    /// returns into an IEnumerator.
    /// </summary>
    [DispId(-4)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    public virtual extern IEnumerator GetEnumerator();
  }
}
