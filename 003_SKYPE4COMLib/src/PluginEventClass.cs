/*
 * Declares the creatable COM class for a plugin event, whose Delete member is passed by the
 * runtime to the COM object under DispId 2.
 */
namespace SKYPE4COMLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("9D073235-D787-497D-8D1F-929559F1C621"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport]
    public class PluginEventClass : IPluginEvent, PluginEvent
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        public virtual extern void Delete();
    }
}
