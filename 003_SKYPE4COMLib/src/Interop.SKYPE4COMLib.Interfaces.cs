/*
 * Declares managed views of COM interfaces so that .NET code can call objects from a COM type
 * library through runtime callable wrappers. No member has a body. ComImport with InternalCall
 * makes the runtime forward each call to the underlying COM object, so all state lives on the COM
 * side. DispId values identify members for IDispatch late binding. Early-bound calls instead go
 * through vtable slots in declaration order, because a ComImport interface without an
 * InterfaceType attribute defaults to dual. Strings cross as BSTR, objects as COM interface
 * pointers, and each collection's enumerator is adapted so that foreach works.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Collections;

namespace SKYPE4COMLib
{
	/// <summary>
	/// TypeLibType(4288) is 0x1000 + 0x80 + 0x40 in TypeLibTypeFlags, that is FDispatchable,
	/// FNonExtensible and FDual; the interfaces marked 4160 lack only FNonExtensible. Each method
	/// converts an enum value to display text or parses text back to the enum. Since early-bound
	/// calls use vtable position, these members must keep this exact order rather than DispId
	/// order.
	/// </summary>
	[ComImport, Guid("8D82F88A-B307-4074-8ED5-11C3BD213452"), TypeLibType(4288)]
	public interface IConversion
	{
		/// <summary>
		/// The returned BSTR is copied into a managed string by the marshaler, which then frees the
		/// native BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: MarshalAs(UnmanagedType.BStr)]
		string OnlineStatusToText([In] TOnlineStatus Status);
		/// <summary>
		/// The enum crosses as its underlying integer, and the managed string is copied into a
		/// fresh BSTR for the duration of the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		TOnlineStatus TextToOnlineStatus([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.BStr)]
		string BuddyStatusToText([In] TBuddyStatus Status);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		TBuddyStatus TextToBuddyStatus([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [return: MarshalAs(UnmanagedType.BStr)]
		string CallStatusToText([In] TCallStatus Status);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
		TCallStatus TextToCallStatus([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[DispId(7), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string CallTypeToText([In] TCallType CallType);
		[DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
		TCallType TextToCallType([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[DispId(9), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string UserSexToText([In] TUserSex Sex);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
		TUserSex TextToUserSex([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(11)] [return: MarshalAs(UnmanagedType.BStr)]
		string ConnectionStatusToText([In] TConnectionStatus Status);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
		TConnectionStatus TextToConnectionStatus([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(13)] [return: MarshalAs(UnmanagedType.BStr)]
		string UserStatusToText([In] TUserStatus Status);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
		TUserStatus TextToUserStatus([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[DispId(15), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string CallFailureReasonToText([In] TCallFailureReason reason);
		[DispId(16), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string AttachmentStatusToText([In] TAttachmentStatus Status);
		[DispId(17), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string ChatLeaveReasonToText([In] TChatLeaveReason reason);
		[DispId(18), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string ChatStatusToText([In] TChatStatus Status);
		[DispId(19), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string VoicemailTypeToText([In] TVoicemailType Type);
		[DispId(20), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string VoicemailStatusToText([In] TVoicemailStatus Status);
		[DispId(21), MethodImpl(MethodImplOptions.InternalCall)]
		TVoicemailStatus TextToVoicemailStatus([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[DispId(22), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string VoicemailFailureReasonToText([In] TVoicemailFailureReason code);
		[DispId(23), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string ChatMessageStatusToText([In] TChatMessageStatus Status);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(24)]
		TChatMessageStatus TextToChatMessageStatus([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(25)] [return: MarshalAs(UnmanagedType.BStr)]
		string ChatMessageTypeToText([In] TChatMessageType Type);
		[DispId(26), MethodImpl(MethodImplOptions.InternalCall)]
		TChatMessageType TextToChatMessageType([In, MarshalAs(UnmanagedType.BStr)] string Text);
		/// <summary>
		/// TextToAttachmentStatus carries DispId 27 while its partner AttachmentStatusToText
		/// carries 16. Moving it next to its partner would shift the vtable slot of every method
		/// after it and send early-bound calls to the wrong method.
		/// </summary>
		[DispId(27), MethodImpl(MethodImplOptions.InternalCall)]
		TAttachmentStatus TextToAttachmentStatus([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(28)] [return: MarshalAs(UnmanagedType.BStr)]
		string GroupTypeToText([In] TGroupType Type);
		[DispId(29), MethodImpl(MethodImplOptions.InternalCall)]
		TGroupType TextToGroupType([In, MarshalAs(UnmanagedType.BStr)] string Text);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(30)] [return: MarshalAs(UnmanagedType.BStr)]
		string CallVideoStatusToText([In] TCallVideoStatus Status);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(31)] [return: MarshalAs(UnmanagedType.BStr)]
		string CallVideoSendStatusToText([In] TCallVideoSendStatus Status);
		[DispId(33), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string SmsMessageStatusToText([In] TSmsMessageStatus Status);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(34)] [return: MarshalAs(UnmanagedType.BStr)]
		string SmsMessageTypeToText([In] TSmsMessageType Type);
		[DispId(35), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
		string SmsTargetStatusToText([In] TSmsTargetStatus Status);
	}

	/// <summary>
	/// Read-only description of one file transfer; every property is a getter whose value is
	/// produced by the COM object on each access.
	/// </summary>
	[ComImport, Guid("4D36B368-B88C-45FA-B136-3EF77B2EAD39"), TypeLibType(4160)]
	public interface IFileTransfer
	{
		[DispId(1)]
		string Id { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(2)]
		TFileTransferType Type { [DispId(2), MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(3)]
		TFileTransferStatus Status { [DispId(3), MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(4)]
		TFileTransferFailureReason FailureReason
		{
			[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(5)]
		string PartnerHandle { [DispId(5), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(6)]
		string PartnerDisplayName { [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		/// <summary>
		/// DateTime is marshaled from the OLE Automation DATE type, so StartTime and FinishTime
		/// arrive as local DateTime values converted from that representation.
		/// </summary>
		[DispId(7)]
		DateTime StartTime { [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] get; }

		[DispId(8)]
		DateTime FinishTime { [DispId(8), MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(9)]
		string FilePath { [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(10)]
		string Filename { [DispId(10), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		/// <summary>
		/// BytesPerSecond and BytesTransferred come back as strings, not numbers, so a caller must
		/// parse them, for example with long.Parse, before doing arithmetic.
		/// </summary>
		[DispId(11)]
		string BytesPerSecond { [DispId(11), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(12)]
		string BytesTransferred { [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] [return: MarshalAs(UnmanagedType.BStr)] get; }
	}
	/// <summary>
	/// A list of file transfers in which Count, Add, Remove by index, RemoveAll and the indexer all
	/// operate on the list held by the COM object.
	/// </summary>
	[ComImport, Guid("70A59A25-E823-4C3F-8F33-775008895EE3"), TypeLibType(4160)]
	public interface IFileTransferCollection : IEnumerable
	{
		[DispId(1)]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		void Add([In, MarshalAs(UnmanagedType.Interface)] IFileTransfer pItem);

		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		void Remove([In] int Index);

		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		void RemoveAll();

		/// <summary>
		/// DispId 0 is DISPID_VALUE, which makes this the default member, so late-bound clients can
		/// index the collection directly; C# sees it as an ordinary indexer.
		/// </summary>
		[DispId(0)]
		IFileTransfer this[[In] int Index]
		{
			[DispId(0), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// DispId -4 is DISPID_NEWENUM. The COM side returns an IEnumVARIANT, and
		/// EnumeratorToEnumVariantMarshaler from the CustomMarshalers assembly wraps it as an
		/// IEnumerator, which is what IEnumerable and foreach consume.
		/// </summary>
		[DispId(-4), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		IEnumerator GetEnumerator();
	}
	/// <summary>
	/// Membership in a group is changed by passing user names as BSTR strings; Accept and Decline
	/// take no arguments and act on the group object itself.
	/// </summary>
	[ComImport, Guid("84513274-9C49-4AAA-B8FC-316EB32CFE95"), TypeLibType(4288)]
	public interface IGroup
	{
		[MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
		void AddUser([In, MarshalAs(UnmanagedType.BStr)] string Username);

		[DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
		void RemoveUser([In, MarshalAs(UnmanagedType.BStr)] string Username);

		/// <summary>
		/// Optional together with DefaultParameterValue lets C# callers omit MessageText, in which
		/// case the compiler supplies the empty string as the argument.
		/// </summary>
		[DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
		void Share([Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string MessageText);

		[DispId(12), MethodImpl(MethodImplOptions.InternalCall)]
		void Accept();

		[DispId(13), MethodImpl(MethodImplOptions.InternalCall)]
		void Decline();
	}
	[ComImport, Guid("4C5C99DC-09CF-4A9C-BD94-8D655454A1F4"), TypeLibType(4288)]
	public interface IGroupCollection : IEnumerable
	{
		/// <summary>
		/// Add takes the Group class rather than IGroup, and the marshaler passes the COM interface
		/// pointer of the object behind that wrapper.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		void Add([In, MarshalAs(UnmanagedType.Interface)] Group pGroup);

		[DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
		void Remove([In] int Index);

		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		void RemoveAll();

		[DispId(-4), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		IEnumerator GetEnumerator();
	}
	[ComImport, Guid("F825FE12-9826-4BD2-BF7E-1ED95B8480FE"), TypeLibType(4288)]
	public interface IParticipantCollection : IEnumerable
	{
		/// <summary>
		/// As with groups, the parameter is a class type marshaled as an interface pointer; Remove
		/// takes an integer position instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		void Add([MarshalAs(UnmanagedType.Interface), In] Participant pParticipant);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		void Remove([In] int Index);

		[DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
		void RemoveAll();

		/// <summary>
		/// Uses the same IEnumVARIANT-to-IEnumerator adaptation as the file transfer collection, so
		/// foreach over participants works the same way.
		/// </summary>
		[DispId(-4), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		IEnumerator GetEnumerator();
	}
	[ComImport, TypeLibType(4288), Guid("4DF5F83A-0ABA-417D-A6FC-62A68AE06EF7")]
	public interface IPluginEvent
	{
		/// <summary>
		/// Delete is the only member declared here, so this interface can do nothing with the event
		/// object except remove it.
		/// </summary>
		[DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
		void Delete();
	}
	[ComImport, TypeLibType(4288), Guid("C4BDF667-3FF7-4B44-A9F4-F3937E3E6D86")]
	public interface IPluginMenuItem
	{
		/// <summary>
		/// As with the plugin event, Delete at DispId 5 is the only member available through this
		/// interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		void Delete();
	}
	/// <summary>
	/// Methods marked SpecialName with get_ and set_ prefixes are accessors of COM properties that
	/// take an argument. C# cannot declare named properties with parameters, so they appear as
	/// plain methods.
	/// </summary>
	[ComImport, Guid("2BC8C53B-3312-4A77-AC87-31DF18A1EC51"), TypeLibType(4288)]
	public interface ISettings
	{
		/// <summary>
		/// get_RingToneStatus and set_RingToneStatus share DispId 6 because they are the get and
		/// put halves of one property. When Id is omitted, the string "1" is sent.
		/// </summary>
		[SpecialName, DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
		bool get_RingToneStatus([In, Optional, DefaultParameterValue("1"), MarshalAs(UnmanagedType.BStr)] string Id);
		/// <summary>
		/// set_RingTone puts Id first and the new value p1 last, following the COM property-put
		/// convention in which the assigned value is the final argument.
		/// </summary>
		[SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
		void set_RingTone([In, Optional, DefaultParameterValue("1"), MarshalAs(UnmanagedType.BStr)] string Id, [In, MarshalAs(UnmanagedType.BStr)] string p1);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(6)]
		void set_RingToneStatus([In, Optional, DefaultParameterValue("1"), MarshalAs(UnmanagedType.BStr)] string Id, [In] bool pVal);
		/// <summary>
		/// The file name comes first so that AvatarId can be optional; when AvatarId is omitted,
		/// "1" is passed to the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
		void SaveAvatarToFile([In, MarshalAs(UnmanagedType.BStr)] string Filename, [In, Optional, DefaultParameterValue("1"), MarshalAs(UnmanagedType.BStr)] string AvatarId);
		[DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
		void LoadAvatarFromFile([In, MarshalAs(UnmanagedType.BStr)] string Filename, [Optional, DefaultParameterValue("1"), In, MarshalAs(UnmanagedType.BStr)] string AvatarId);
		/// <summary>
		/// Takes no arguments and returns nothing; its only effect is whatever the COM object does
		/// when the call is forwarded.
		/// </summary>
		[DispId(15), MethodImpl(MethodImplOptions.InternalCall)]
		void ResetIdleTimer();
	}
}
