/*
 * Wraps a COM conference object, created from the Guid on instantiation. Hold, Resume and Finish
 * each forward straight to it through the runtime, with no managed state.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SKYPE4COMLib
{
  [ComImport]
  [ClassInterface(ClassInterfaceType.None)]
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  [Guid("A983C9EC-D73E-4364-B89B-ACD1E405674F")]
  public class ConferenceClass : IConference, Conference
  {
    /// <summary>
    /// Takes no arguments and returns nothing, so its effect happens entirely in the COM object.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(4)]
    public virtual extern void Hold();

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(5)]
    public virtual extern void Resume();

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(6)]
    public virtual extern void Finish();
  }
}
