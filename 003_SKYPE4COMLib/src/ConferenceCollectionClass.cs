/*
 * Managed wrapper around a COM collection of Conference objects. Instantiation creates the COM
 * object named by the Guid, and the runtime dispatches each extern member into it. Add takes a
 * Conference interface pointer, Remove takes an int Index, and RemoveAll takes no arguments.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SKYPE4COMLib
{
  [ComImport]
  [Guid("3506CDB7-8BC6-40C0-B108-CEA0B9480130")]
  [ClassInterface(ClassInterfaceType.None)]
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  public class ConferenceCollectionClass : IConferenceCollection, ConferenceCollection, IEnumerable
  {
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(2)]
    public virtual extern void Add([In] [MarshalAs(UnmanagedType.Interface)] Conference pItem);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(3)]
    public virtual extern void Remove([In] int Index);

    [DispId(4)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void RemoveAll();

    /// <summary>
    /// The custom marshaler converts the COM enumerator returned under DispId -4 into an
    /// IEnumerator, which is what makes foreach work on this class.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(-4)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    public virtual extern IEnumerator GetEnumerator();
  }
}
