/*
 * Follows the same COM collection pattern as the chat collection, but holds ChatMessage items.
 * Creating the class activates the COM object named by its Guid, and the runtime routes every call
 * into it. Items are added as COM interface pointers and removed by an int Index.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SKYPE4COMLib
{
  [ComImport]
  [ClassInterface(ClassInterfaceType.None)]
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("10DD084E-A5AE-456F-A3BE-DA67EBE6B090")]
  public class ChatMessageCollectionClass : IChatMessageCollection, ChatMessageCollection, IEnumerable
  {
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(2)]
    public virtual extern void Add([In] [MarshalAs(UnmanagedType.Interface)] ChatMessage pItem);

    [DispId(3)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Remove([In] int Index);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(4)]
    public virtual extern void RemoveAll();

    /// <summary>
    /// Lets foreach run over the messages, because the custom marshaler adapts the COM enumerator
    /// returned under DispId -4 to IEnumerator.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    [DispId(-4)]
    public virtual extern IEnumerator GetEnumerator();
  }
}
