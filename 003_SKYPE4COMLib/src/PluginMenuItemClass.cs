/*
 * Declares the creatable COM class for a plugin menu item, whose Delete member has no managed body
 * and is passed by the runtime to the COM object under DispId 5.
 */
namespace SKYPE4COMLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("3F06DCD2-3A04-463D-A08B-1FFED02C4D4C"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport]
    public class PluginMenuItemClass : IPluginMenuItem, PluginMenuItem
    {
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Delete();
    }
}
