/*
 * Declares the creatable COM class for settings, covering ring tone status, ring tone assignment,
 * loading and saving avatars to files, and resetting the idle timer. Every member is passed by the
 * runtime to the COM object, and string arguments cross as BSTRs.
 */
namespace SKYPE4COMLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("B0FE88F0-C92F-46D6-878F-31599BEA944C"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport]
    public class SettingsClass : ISettings, Settings
    {
        /// <summary>
        /// Id defaults to "1" when omitted. This getter shares DispId 6 with set_RingToneStatus, so
        /// both address one COM property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(6)]
        public virtual extern bool get_RingToneStatus([In, MarshalAs(UnmanagedType.BStr)] string Id = "1");
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        public virtual extern void LoadAvatarFromFile([In, MarshalAs(UnmanagedType.BStr)] string Filename, [In, MarshalAs(UnmanagedType.BStr)] string AvatarId = "1");
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        public virtual extern void ResetIdleTimer();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        public virtual extern void SaveAvatarToFile([In, MarshalAs(UnmanagedType.BStr)] string Filename, [In, MarshalAs(UnmanagedType.BStr)] string AvatarId = "1");
        /// <summary>
        /// Id is declared optional with a COM default of "1", while p1 carries the value to store
        /// for that tone.
        /// </summary>
        [DispId(7), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_RingTone([In, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("1")] string Id, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        [DispId(6), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_RingToneStatus([In, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("1")] string Id, [In] bool pVal);
    }
}
