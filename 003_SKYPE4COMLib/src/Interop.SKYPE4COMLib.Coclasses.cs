// The types the other files of this interop library name and no file declared, written in
// their style (ComImport, Guid, TypeLibType, DispId, InternalCall) with only the members those
// files and program 002 use. Where a file gives an interface's Guid, its coclass interface repeats
// it; a type whose Guid no file gives has one of its own. Nothing here has a managed body: every
// call goes to the Skype client's COM component, which must be installed (Windows).
namespace SKYPE4COMLib
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    // The client object and its event interface.

    [ComImport, Guid("D273A88E-211B-4092-B6B7-ECDAD3BA6581"), TypeLibType(0x10c0)]
    public interface ISkype
    {
        [DispId(1)]
        TAttachmentStatus AttachmentStatus { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)] get; }
        [DispId(2)]
        Client Client { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(3)]
        bool SilentMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)] [param: In] set; }
        [DispId(4)]
        CallCollection ActiveCalls { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(5)]
        UserCollection Friends { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(6)]
        User CurrentUser { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Calls the first target and adds the others to the same call; the unused ones are empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Call PlaceCall([In, MarshalAs(UnmanagedType.BStr)] string Target, [In, MarshalAs(UnmanagedType.BStr)] string Target2, [In, MarshalAs(UnmanagedType.BStr)] string Target3, [In, MarshalAs(UnmanagedType.BStr)] string Target4);
        /// <summary>
        /// Protocol is the API version asked for; with Wait set, the call returns once attached.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        void Attach([In] int Protocol, [In] bool Wait);
    }

    /// <summary>
    /// The managed view of _ISkypeEvents: the runtime builds the provider below the first time a
    /// handler is added to one of these events on a client object.
    /// </summary>
    [ComVisible(false), ComEventInterface(typeof(_ISkypeEvents), typeof(_ISkypeEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _ISkypeEvents_Event
    {
        event _ISkypeEvents_CallStatusEventHandler CallStatus;
    }

    [ComImport, Guid("D273A88E-211B-4092-B6B7-ECDAD3BA6581"), CoClass(typeof(SkypeClass))]
    public interface Skype : ISkype, _ISkypeEvents_Event
    {
    }

    [ComImport, Guid("626879D0-E779-43F0-9A6D-6B1D19BAB631"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("SKYPE4COMLib._ISkypeEvents\0\0")]
    public class SkypeClass : ISkype, Skype, _ISkypeEvents_Event
    {
        [DispId(1)]
        public virtual extern TAttachmentStatus AttachmentStatus { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)] get; }
        [DispId(2)]
        public virtual extern Client Client { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(3)]
        public virtual extern bool SilentMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)] [param: In] set; }
        [DispId(4)]
        public virtual extern CallCollection ActiveCalls { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(5)]
        public virtual extern UserCollection Friends { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(6)]
        public virtual extern User CurrentUser { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Call PlaceCall([In, MarshalAs(UnmanagedType.BStr)] string Target, [In, MarshalAs(UnmanagedType.BStr)] string Target2, [In, MarshalAs(UnmanagedType.BStr)] string Target3, [In, MarshalAs(UnmanagedType.BStr)] string Target4);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        public virtual extern void Attach([In] int Protocol, [In] bool Wait);
        public virtual extern event _ISkypeEvents_CallStatusEventHandler CallStatus;
    }

    // Calls.

    [ComImport, Guid("76036886-436C-405F-A96E-7835CCFB82F3"), CoClass(typeof(CallClass))]
    public interface Call : ICall
    {
    }

    [ComImport, Guid("D0EAED26-50A1-4761-A2E5-5B7ED8145151"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class CallClass : ICall, Call
    {
        [DispId(1)]
        public virtual extern int Id { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)] get; }
        [DispId(4)]
        public virtual extern TCallType Type { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)] get; }
        [DispId(5)]
        public virtual extern TCallStatus Status { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)] get; }
        [DispId(7)]
        public virtual extern string PartnerHandle { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(9)]
        public virtual extern string PstnNumber { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        public virtual extern void Hold();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        public virtual extern void Resume();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(16)]
        public virtual extern void Finish();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(17)]
        public virtual extern void Answer();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(20)]
        public virtual extern void Join([In] int Id);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(26)]
        public virtual extern void StartVideoSend();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(27)]
        public virtual extern void StopVideoSend();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(28)]
        public virtual extern void StartVideoReceive();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(29)]
        public virtual extern void StopVideoReceive();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(30)]
        public virtual extern void RedirectToVoicemail();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(31)]
        public virtual extern void Forward();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(36)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_OutputDevice([In] TCallIoDeviceType DeviceType);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(36)]
        public virtual extern void set_OutputDevice([In] TCallIoDeviceType DeviceType, [In, MarshalAs(UnmanagedType.BStr)] string pVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(37)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_CaptureMicDevice([In] TCallIoDeviceType DeviceType);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(37)]
        public virtual extern void set_CaptureMicDevice([In] TCallIoDeviceType DeviceType, [In, MarshalAs(UnmanagedType.BStr)] string pVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(40)]
        public virtual extern bool CanTransfer([In, MarshalAs(UnmanagedType.BStr)] string Target);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(45)]
        public virtual extern void Transfer([In, MarshalAs(UnmanagedType.BStr)] string Target);
    }

    /// <summary>
    /// The client's active calls, walked by position from 1 to Count.
    /// </summary>
    [ComImport, Guid("533ED69E-9891-4C67-B90F-87797DD38350"), TypeLibType(0x10c0)]
    public interface ICallCollection : IEnumerable
    {
        [DispId(1)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)] get; }
        [DispId(0)]
        Call this[[In] int Index] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    [ComImport, Guid("533ED69E-9891-4C67-B90F-87797DD38350")]
    public interface CallCollection : ICallCollection
    {
    }

    // Users.

    [ComImport, Guid("5DE5A6A0-FB29-4501-8F86-1082E1FF1D82"), TypeLibType(0x10c0)]
    public interface IUser
    {
        [DispId(1)]
        string Handle { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(2)]
        TOnlineStatus OnlineStatus { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)] get; }
        [DispId(3)]
        bool IsVoicemailCapable { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)] get; }
    }

    [ComImport, Guid("5DE5A6A0-FB29-4501-8F86-1082E1FF1D82")]
    public interface User : IUser
    {
    }

    [ComImport, Guid("EC163200-44EB-483B-907F-A8C1CF56B8EE"), CoClass(typeof(UserCollectionClass))]
    public interface UserCollection : IUserCollection
    {
    }

    // The I-interfaces of the classes in the other files: the members each class declares.

    [ComImport, Guid("F3F6F757-5A20-4B32-A9CD-8AE2B460176C"), TypeLibType(0x10c0)]
    public interface IChatCollection : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        void Add([In, MarshalAs(UnmanagedType.Interface)] Chat pItem);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void Remove([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        void RemoveAll();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    [ComImport, Guid("39A6C4C4-B020-429F-AD13-4FE2D6D174B1"), TypeLibType(0x10c0)]
    public interface IChatMessageCollection : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        void Add([In, MarshalAs(UnmanagedType.Interface)] ChatMessage pItem);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void Remove([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        void RemoveAll();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    [ComImport, Guid("BFCD6ED1-B202-468C-9DB8-DF1EA017A066"), TypeLibType(0x10c0)]
    public interface IClient
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1)]
        void Start([In] bool Minimized = false, [In] bool Nosplash = false);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        void Minimize();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void Shutdown();
        /// <summary>
        /// Whether the Skype client program runs; the one member of this interface 002 reads.
        /// </summary>
        [DispId(4)]
        bool IsRunning { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)] get; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        void OpenProfileDialog();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        void OpenUserInfoDialog([In, MarshalAs(UnmanagedType.BStr)] string Username);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
        void OpenConferenceDialog();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        void OpenSearchDialog();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        void OpenOptionsDialog([In, MarshalAs(UnmanagedType.BStr)] string Page);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        void OpenCallHistoryTab();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        void OpenContactsTab();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(12)]
        void OpenDialpadTab();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(13)]
        void OpenSendContactsDialog([In, MarshalAs(UnmanagedType.BStr)] string Username = "");
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        void OpenBlockedUsersDialog();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        void OpenImportContactsWizard();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(16)]
        void OpenGettingStartedWizard();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(17)]
        void OpenAuthorizationDialog([In, MarshalAs(UnmanagedType.BStr)] string Username);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(18)]
        void OpenDialog([In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.BStr)] string Param1 = "", [In, MarshalAs(UnmanagedType.BStr)] string Param2 = "");
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(19)]
        void OpenVideoTestDialog();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(20)]
        void OpenAddContactDialog([In, MarshalAs(UnmanagedType.BStr)] string Username = "");
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(21)]
        void OpenMessageDialog([In, MarshalAs(UnmanagedType.BStr)] string Username, [In, MarshalAs(UnmanagedType.BStr)] string Text = "");
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(22)]
        void OpenFileTransferDialog([In, MarshalAs(UnmanagedType.BStr)] string User, [In, MarshalAs(UnmanagedType.BStr)] string Folder);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(23)]
        void Focus();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(24)]
        void ButtonPressed([In, MarshalAs(UnmanagedType.BStr)] string Key);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(25)]
        void ButtonReleased([In, MarshalAs(UnmanagedType.BStr)] string Key);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(26)]
        void OpenSmsDialog([In, MarshalAs(UnmanagedType.BStr)] string SmsId);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(27)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PluginEvent CreateEvent([In, MarshalAs(UnmanagedType.BStr)] string EventId, [In, MarshalAs(UnmanagedType.BStr)] string Caption, [In, MarshalAs(UnmanagedType.BStr)] string Hint);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(28)]
        [return: MarshalAs(UnmanagedType.Interface)]
        PluginMenuItem CreateMenuItem([In, MarshalAs(UnmanagedType.BStr)] string MenuItemId, [In] TPluginContext PluginContext, [In, MarshalAs(UnmanagedType.BStr)] string CaptionText, [In, MarshalAs(UnmanagedType.BStr)] string HintText = "", [In, MarshalAs(UnmanagedType.BStr)] string IconPath = "", [In] bool Enabled = true, [In] TPluginContactType ContactType = TPluginContactType.pluginContactTypeAll, [In] bool MultipleContacts = false);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(30)]
        void OpenLiveTab();
    }

    [ComImport, Guid("C567EE9A-D276-482E-926B-8A100C70BA6D"), TypeLibType(0x10c0)]
    public interface IConference
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        void Hold();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(5)]
        void Resume();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        void Finish();
    }

    [ComImport, Guid("A1F82CB4-E563-4D00-BD8E-2C2EFF615942"), TypeLibType(0x10c0)]
    public interface IConferenceCollection : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        void Add([In, MarshalAs(UnmanagedType.Interface)] Conference pItem);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void Remove([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        void RemoveAll();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    [ComImport, Guid("B3F13FED-855C-4485-88F6-AD288E71E82E"), TypeLibType(0x10c0)]
    public interface ISmsChunkCollection : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        void Add([In, MarshalAs(UnmanagedType.Interface)] SmsChunk pItem);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void Remove([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        void RemoveAll();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    [ComImport, Guid("C93EA8E2-088E-4254-828F-38A43C9D49DA"), TypeLibType(0x10c0)]
    public interface ISmsMessage
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        void Send();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(16)]
        void Delete();
    }

    [ComImport, Guid("518D87C5-7B24-49B8-AB9F-4E5B3994AF78"), TypeLibType(0x10c0)]
    public interface ISmsMessageCollection : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        void Add([In, MarshalAs(UnmanagedType.Interface)] SmsMessage pItem);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        void Remove([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4)]
        void RemoveAll();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    // The coclass interfaces of the classes in the other files.

    [ComImport, Guid("F3F6F757-5A20-4B32-A9CD-8AE2B460176C"), CoClass(typeof(ChatCollectionClass))]
    public interface ChatCollection : IChatCollection
    {
    }

    [ComImport, Guid("39A6C4C4-B020-429F-AD13-4FE2D6D174B1"), CoClass(typeof(ChatMessageCollectionClass))]
    public interface ChatMessageCollection : IChatMessageCollection
    {
    }

    [ComImport, Guid("BFCD6ED1-B202-468C-9DB8-DF1EA017A066"), CoClass(typeof(ClientClass))]
    public interface Client : IClient
    {
    }

    [ComImport, Guid("C567EE9A-D276-482E-926B-8A100C70BA6D"), CoClass(typeof(ConferenceClass))]
    public interface Conference : IConference
    {
    }

    [ComImport, Guid("A1F82CB4-E563-4D00-BD8E-2C2EFF615942"), CoClass(typeof(ConferenceCollectionClass))]
    public interface ConferenceCollection : IConferenceCollection
    {
    }

    [ComImport, Guid("8D82F88A-B307-4074-8ED5-11C3BD213452"), CoClass(typeof(ConversionClass))]
    public interface Conversion : IConversion
    {
    }

    [ComImport, Guid("84513274-9C49-4AAA-B8FC-316EB32CFE95"), CoClass(typeof(GroupClass))]
    public interface Group : IGroup
    {
    }

    [ComImport, Guid("4C5C99DC-09CF-4A9C-BD94-8D655454A1F4"), CoClass(typeof(GroupCollectionClass))]
    public interface GroupCollection : IGroupCollection
    {
    }

    [ComImport, Guid("F825FE12-9826-4BD2-BF7E-1ED95B8480FE"), CoClass(typeof(ParticipantCollectionClass))]
    public interface ParticipantCollection : IParticipantCollection
    {
    }

    [ComImport, Guid("4DF5F83A-0ABA-417D-A6FC-62A68AE06EF7"), CoClass(typeof(PluginEventClass))]
    public interface PluginEvent : IPluginEvent
    {
    }

    [ComImport, Guid("C4BDF667-3FF7-4B44-A9F4-F3937E3E6D86"), CoClass(typeof(PluginMenuItemClass))]
    public interface PluginMenuItem : IPluginMenuItem
    {
    }

    [ComImport, Guid("2BC8C53B-3312-4A77-AC87-31DF18A1EC51"), CoClass(typeof(SettingsClass))]
    public interface Settings : ISettings
    {
    }

    [ComImport, Guid("B3F13FED-855C-4485-88F6-AD288E71E82E"), CoClass(typeof(SmsChunkCollectionClass))]
    public interface SmsChunkCollection : ISmsChunkCollection
    {
    }

    [ComImport, Guid("C93EA8E2-088E-4254-828F-38A43C9D49DA"), CoClass(typeof(SmsMessageClass))]
    public interface SmsMessage : ISmsMessage
    {
    }

    [ComImport, Guid("518D87C5-7B24-49B8-AB9F-4E5B3994AF78"), CoClass(typeof(SmsMessageCollectionClass))]
    public interface SmsMessageCollection : ISmsMessageCollection
    {
    }

    [ComImport, Guid("A2365EF3-4805-4DD3-A9D4-1A8AE3E17D84"), CoClass(typeof(SmsTargetCollectionClass))]
    public interface SmsTargetCollection : ISmsTargetCollection
    {
    }

    [ComImport, Guid("120B425E-6313-4924-B5A9-3E9F2E444A00"), CoClass(typeof(VoicemailClass))]
    public interface Voicemail : IVoicemail
    {
    }

    [ComImport, Guid("21494848-BBD5-4192-BE32-57D1A19D8E94"), CoClass(typeof(VoicemailCollectionClass))]
    public interface VoicemailCollection : IVoicemailCollection
    {
    }

    // Types named only as parameters or results. Those whose I-interface a file holds derive from
    // it; the others declare nothing, as no caller reaches into them.

    [ComImport, Guid("F9ADA565-2FAD-424D-878C-7AD12DF9E617")]
    public interface Application : IApplication
    {
    }

    [ComImport, Guid("E072F615-F833-4BCA-B473-CEE44D302030")]
    public interface ApplicationStream : IApplicationStream
    {
    }

    [ComImport, Guid("D8F1BCC4-2A73-47B9-83B3-D4D299CA5BC6")]
    public interface ApplicationStreamCollection : IApplicationStreamCollection
    {
    }

    [ComImport, Guid("B76C04C9-0EB1-4748-B0C0-D01DEB595906")]
    public interface CallChannel : ICallChannel
    {
    }

    [ComImport, Guid("9BDCB463-A4B0-4E47-AA27-B85D8EADBF72")]
    public interface CallChannelCollection
    {
    }

    [ComImport, Guid("9635A6F9-828B-4567-B4BD-EA0161B068C4")]
    public interface CallChannelManager
    {
    }

    [ComImport, Guid("3E5AFE56-C7DE-4F82-BA37-8549C4A9E2B6")]
    public interface CallChannelMessage
    {
    }

    [ComImport, Guid("4934EE2B-061C-4C66-AC8D-EA35531CDFAE")]
    public interface Chat
    {
    }

    [ComImport, Guid("AB87C875-1A7C-4BA4-B937-32E154C6C2D1")]
    public interface ChatMessage
    {
    }

    [ComImport, Guid("604D9B9C-7CA3-4788-878A-66CA5D3CA27E")]
    public interface Command
    {
    }

    [ComImport, Guid("36F826A3-6F72-44B8-9474-26AE909DD60D")]
    public interface Participant
    {
    }

    [ComImport, Guid("1D5DA325-F6A4-4BC1-BF8C-897177D101FD")]
    public interface SmsChunk
    {
    }

    [ComImport, Guid("0C785722-C2B4-467D-98F7-E8C6E00364F6")]
    public interface SmsTarget
    {
    }

    [ComImport, Guid("B9F1ACFE-609C-4209-AE51-591D4A6ADB0D"), TypeLibType(0x10c0)]
    public interface IChatMember
    {
    }

    // The handlers of the remaining _ISkypeEvents methods, each with that method's parameters.

    [ComVisible(false)]
    public delegate void _ISkypeEvents_ChatMemberRoleChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.IChatMember pMember, [In] SKYPE4COMLib.TChatMemberRole Role);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_ChatMembersChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Chat pChat, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.UserCollection pMembers);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_CommandEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Command pCommand);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_ConnectionStatusEventHandler([In] SKYPE4COMLib.TConnectionStatus Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_ContactsFocusedEventHandler([In, MarshalAs(UnmanagedType.BStr)] string Username);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_ErrorEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Command pCommand, [In] int Number, [In, MarshalAs(UnmanagedType.BStr)] string Description);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_FileTransferStatusChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.IFileTransfer pTransfer, [In] SKYPE4COMLib.TFileTransferStatus Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_GroupDeletedEventHandler([In] int GroupId);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_GroupExpandedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Group pGroup, [In] bool Expanded);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_GroupUsersEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Group pGroup, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.UserCollection pUsers);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_GroupVisibleEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Group pGroup, [In] bool Visible);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_MessageHistoryEventHandler([In, MarshalAs(UnmanagedType.BStr)] string Username);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_MessageStatusEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.ChatMessage pMessage, [In] SKYPE4COMLib.TChatMessageStatus Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_MuteEventHandler([In] bool Mute);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_OnlineStatusEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.User pUser, [In] SKYPE4COMLib.TOnlineStatus Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_PluginEventClickedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.PluginEvent pEvent);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_PluginMenuItemClickedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.PluginMenuItem pMenuItem, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.UserCollection pUsers, [In] SKYPE4COMLib.TPluginContext PluginContext, [In, MarshalAs(UnmanagedType.BStr)] string ContextId);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_ReplyEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Command pCommand);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_SilentModeStatusChangedEventHandler([In] bool Silent);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_SmsMessageStatusChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.SmsMessage pMessage, [In] SKYPE4COMLib.TSmsMessageStatus Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_SmsTargetStatusChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.SmsTarget pTarget, [In] SKYPE4COMLib.TSmsTargetStatus Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_UILanguageChangedEventHandler([In, MarshalAs(UnmanagedType.BStr)] string code);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_UserAuthorizationRequestReceivedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.User pUser);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_UserMoodEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.User pUser, [In, MarshalAs(UnmanagedType.BStr)] string MoodText);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_UserStatusEventHandler([In] SKYPE4COMLib.TUserStatus Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_VoicemailStatusEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Voicemail pMail, [In] SKYPE4COMLib.TVoicemailStatus Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_WallpaperChangedEventHandler([In, MarshalAs(UnmanagedType.BStr)] string Path);
}
