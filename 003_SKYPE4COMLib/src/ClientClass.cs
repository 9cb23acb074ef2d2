/*
 * Gives managed code control of the client application through COM. The class is a ComImport
 * wrapper, so instantiating it creates the COM object with the Guid below, and the runtime
 * executes each extern member as a call into that object. Its methods start, minimize, focus and
 * shut down the client, open its dialogs, tabs and wizards, send key presses and releases, and
 * create plugin events and menu items. The class keeps no state, so results such as IsRunning come
 * from the COM object on each call. String arguments are marshaled as BSTRs.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SKYPE4COMLib
{
  [ComImport]
  [ClassInterface(ClassInterfaceType.None)]
  [Guid("B09AC3FF-0D5D-41C6-A34E-7C3F58A3127C")]
  [TypeLibType(TypeLibTypeFlags.FCanCreate)]
  public class ClientClass : IClient, Client
  {
    /// <summary>
    /// Both flags default to false. C# bakes these defaults into each call site, so changing them
    /// here only takes effect once callers are recompiled.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1)]
    public virtual extern void Start([In] bool Minimized = false, [In] bool Nosplash = false);

    [DispId(2)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void Minimize();

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(3)]
    public virtual extern void Shutdown();

    /// <summary>
    /// Whether the Skype client program runs.
    /// </summary>
    [DispId(4)]
    public virtual extern bool IsRunning { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(4)] get; }

    [DispId(5)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenProfileDialog();

    /// <summary>
    /// Username is marshaled as a BSTR, and a null string reaches COM as a null BSTR.
    /// </summary>
    [DispId(6)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenUserInfoDialog([In] [MarshalAs(UnmanagedType.BStr)] string Username);

    [DispId(7)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenConferenceDialog();

    [DispId(8)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenSearchDialog();

    /// <summary>
    /// Page is required here, unlike the defaulted strings on several other Open methods.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(9)]
    public virtual extern void OpenOptionsDialog([In] [MarshalAs(UnmanagedType.BStr)] string Page);

    [DispId(10)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenCallHistoryTab();

    [DispId(11)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenContactsTab();

    [DispId(12)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenDialpadTab();

    /// <summary>
    /// Username defaults to an empty string, which is still passed to COM as a BSTR, and the COM
    /// side decides how to treat it.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(13)]
    public virtual extern void OpenSendContactsDialog([In] [MarshalAs(UnmanagedType.BStr)] string Username = "");

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(14)]
    public virtual extern void OpenBlockedUsersDialog();

    [DispId(15)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenImportContactsWizard();

    [DispId(16)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenGettingStartedWizard();

    [DispId(17)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenAuthorizationDialog([In] [MarshalAs(UnmanagedType.BStr)] string Username);

    /// <summary>
    /// Name is followed by up to two string parameters. Omitted parameters go over as empty BSTRs
    /// rather than being left out of the call.
    /// </summary>
    [DispId(18)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenDialog([In] [MarshalAs(UnmanagedType.BStr)] string Name, [In] [MarshalAs(UnmanagedType.BStr)] string Param1 = "", [In] [MarshalAs(UnmanagedType.BStr)] string Param2 = "");

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(19)]
    public virtual extern void OpenVideoTestDialog();

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(20)]
    public virtual extern void OpenAddContactDialog([In] [MarshalAs(UnmanagedType.BStr)] string Username = "");

    [DispId(21)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenMessageDialog([In] [MarshalAs(UnmanagedType.BStr)] string Username, [In] [MarshalAs(UnmanagedType.BStr)] string Text = "");

    /// <summary>
    /// User and Folder are both required BSTR arguments with no defaults.
    /// </summary>
    [DispId(22)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenFileTransferDialog([In] [MarshalAs(UnmanagedType.BStr)] string User, [In] [MarshalAs(UnmanagedType.BStr)] string Folder);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(23)]
    public virtual extern void Focus();

    /// <summary>
    /// Key is passed as a BSTR, and ButtonReleased takes the same kind of argument, so a press and
    /// its release are two separate COM calls.
    /// </summary>
    [DispId(24)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void ButtonPressed([In] [MarshalAs(UnmanagedType.BStr)] string Key);

    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(25)]
    public virtual extern void ButtonReleased([In] [MarshalAs(UnmanagedType.BStr)] string Key);

    [DispId(26)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern void OpenSmsDialog([In] [MarshalAs(UnmanagedType.BStr)] string SmsId);

    /// <summary>
    /// The return value is marshaled as a COM interface pointer and arrives as a PluginEvent
    /// wrapper; all three strings are required.
    /// </summary>
    [DispId(27)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern PluginEvent CreateEvent([In] [MarshalAs(UnmanagedType.BStr)] string EventId, [In] [MarshalAs(UnmanagedType.BStr)] string Caption, [In] [MarshalAs(UnmanagedType.BStr)] string Hint);

    /// <summary>
    /// Only MenuItemId, PluginContext and CaptionText are required. The rest default to an empty
    /// hint and icon path, Enabled true, pluginContactTypeAll and MultipleContacts false, and those
    /// defaults are fixed at each call site.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    [DispId(28)]
    public virtual extern PluginMenuItem CreateMenuItem([In] [MarshalAs(UnmanagedType.BStr)] string MenuItemId, [In] TPluginContext PluginContext, [In] [MarshalAs(UnmanagedType.BStr)] string CaptionText, [In] [MarshalAs(UnmanagedType.BStr)] string HintText = "", [In] [MarshalAs(UnmanagedType.BStr)] string IconPath = "", [In] bool Enabled = true, [In] TPluginContactType ContactType = TPluginContactType.pluginContactTypeAll, [In] bool MultipleContacts = false);

    /// <summary>
    /// Late-bound callers find this member by DispId 30, so the id must stay in step with the type
    /// library.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(30)]
    public virtual extern void OpenLiveTab();
  }
}
