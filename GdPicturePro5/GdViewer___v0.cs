/*
 * Declares a managed binding to a native COM object. The runtime turns each call on this interface
 * into a call through that object's vtable, so the code holds only signatures and marshaling
 * attributes and no managed logic. The members cover loading content from files, streams, URLs,
 * byte arrays and int handles; moving between frames; zooming and scrolling; reading and writing a
 * rectangle in pixel, float and object coordinates; printing; and reading tags. All members act on
 * one native object, so they share whatever state it keeps, and nothing here enforces an order of
 * calls. The interface has no PreserveSig, so each native method returns an HRESULT that the
 * runtime checks, and the declared return value arrives through a hidden out pointer.
 */
namespace GdPicturePro5
{
	#pragma warning disable CS1591

	/// <summary>
	/// Managed view of a native interface, matched to the control by the GUID below through
	/// QueryInterface. Without an InterfaceType attribute a ComImport interface is treated as dual,
	/// so early-bound calls go through the vtable in declaration order and the DispId values matter
	/// only to late-bound IDispatch callers. Members may therefore only be added, removed or
	/// reordered in step with the native layout. The FHidden flag in TypeLibTypeAttribute is
	/// descriptive metadata and does not change how calls are made.
	/// </summary>
	[global::System.Runtime.InteropServices.ComImport]
	[global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
	[global::System.Runtime.InteropServices.GuidAttribute("D54ECC4E-DDEF-4392-84FA-BD258E35F258")]
	public interface GdViewer___v0
	{
		/// <summary>
		/// Never meant to be called. When a member name starts with _VtblGap, the runtime reserves
		/// vtable slots instead of binding a method; the number after the last underscore gives the
		/// count, here 482. IUnknown and IDispatch fill slots 0 to 6, so the gap covers slots 7 to
		/// 488, and the first real accessor, the MousePointer getter, lands on slot 489. Changing
		/// 482 moves every member below onto a different native function without any compile error.
		/// </summary>
		void _VtblGap7_482();

		/// <summary>
		/// Each accessor takes its own vtable slot, getter first as declared, so a read/write
		/// property uses two slots: MousePointer get is 489 and set is 490. The DispId on the
		/// property and on both accessors must stay equal, because an IDispatch caller reaches get
		/// and put through a single id with different invoke flags.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027120)]
		GdPicturePro5.MousePointers MousePointer
		{
			// InternalCall marks the accessor as having no IL body. On a ComImport interface, the
			// runtime's COM stub carries out the call on the native object. Every member below
			// uses this same attribute pair.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027120)]
			get;
			// [In] on the value parameter means the value is only copied to native code and never
			// back, so a setter cannot change the caller's variable. The enum crosses as its
			// underlying integer, so the enum's numbering must match the values the native side
			// expects.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027120)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// BorderStyle get and set sit in slots 491 and 492. In this interface, property DispIds
		/// count down by one per property from 1745027120, and method DispIds count up from
		/// 1610809393. They are fixed identifiers, not positions, so moving a member in the list
		/// changes its vtable slot but not its DispId.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027119)]
		GdPicturePro5.ViewerBorderStyle BorderStyle
		{
			// Reading BorderStyle calls slot 491. The result comes back through the retval
			// pointer, not as the native return value, which stays the HRESULT.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027119)]
			get;
			// Assigning BorderStyle calls slot 492. A failing HRESULT from the setter raises an
			// exception at the assignment itself.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027119)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// Terminate is slot 493 and returns void, but natively it still returns an HRESULT.
		/// Without PreserveSig, the runtime checks that result and throws, typically a
		/// COMException, when it signals failure. So even void members can throw.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809393)]
		void Terminate();

		/// <summary>
		/// Returns a GdPictureStatus through the retval pointer, which gives two separate failure
		/// channels. A failing HRESULT raises an exception and no status is returned; a succeeding
		/// HRESULT delivers a status value that the caller must still inspect. DisplayNextFrame is
		/// slot 494, and the frame methods after it follow in slots 495 to 498.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809394)]
		GdPicturePro5.GdPictureStatus DisplayNextFrame();

		/// <summary>
		/// DisplayPreviousFrame is slot 495. It has the same parameterless, status-returning shape
		/// as its neighbours, so only its position decides which native function runs.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809395)]
		GdPicturePro5.GdPictureStatus DisplayPreviousFrame();

		/// <summary>
		/// DisplayFirstFrame is slot 496 and DisplayLastFrame is 497. Swapping these two
		/// declarations would compile and run, but each would call the other's native function.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809396)]
		GdPicturePro5.GdPictureStatus DisplayFirstFrame();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809397)]
		GdPicturePro5.GdPictureStatus DisplayLastFrame();

		/// <summary>
		/// nFrame is a 32-bit signed int passed by value. Nothing on the managed side checks it
		/// against GetTotalFrame in slot 555, so any range check happens natively and shows up
		/// either as a status value or as an exception from the HRESULT. Slot 498.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809398)]
		GdPicturePro5.GdPictureStatus DisplayFrame([global::System.Runtime.InteropServices.In]int nFrame);

		/// <summary>
		/// ComAliasName only records that the type library type was OLE_COLOR; it changes no
		/// marshaling, and the value crosses as a plain 32-bit unsigned int. In the standard
		/// OLE_COLOR layout the low byte is red, then green, then blue, so pure red is 0x000000FF
		/// and pure blue 0x00FF0000. BackColor get and set are slots 499 and 500.
		/// </summary>
		[global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027118)]
		uint BackColor
		{
			// The return-side ComAliasName is informational, like the one on the property; the
			// getter at slot 499 still yields a uint.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027118)]
			[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			get;
			// The setter at slot 500 takes a uint, so passing a signed int color needs an explicit
			// cast, and values above 0x7FFFFFFF can only come from an unchecked conversion.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027118)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		/// <summary>
		/// The StdPicture crosses as a raw interface pointer in both directions. Because the
		/// parameter is ref with [In][Out], the caller's pointer is sent in, and whatever pointer
		/// the native side leaves there is wrapped and written back to the caller's variable after
		/// the call. A caller that needs its original object afterwards should keep a separate
		/// reference. Slot 501.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809399)]
		GdPicturePro5.GdPictureStatus DisplayFromStdPicture([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref global::stdole.StdPicture oStdPicture);

		/// <summary>
		/// CloseImage and CloseImageEx have identical void, parameterless signatures in slots 502
		/// and 503, so reordering them would silently call the other function.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809400)]
		void CloseImage();

		/// <summary>
		/// CloseImageEx, slot 503. It takes no arguments, so anything it acts on is state the
		/// native object already holds.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809401)]
		void CloseImageEx();

		/// <summary>
		/// ImageClosed occupies slot 504 with the same void, parameterless shape as the two members
		/// before it. Its position, not its name, decides what runs.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809402)]
		void ImageClosed();

		/// <summary>
		/// A C# bool in a COM interop signature defaults to VARIANT_BOOL, a 16-bit value where true
		/// is -1 and false is 0. On return, the runtime turns any nonzero value into true. Slot
		/// 505.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809403)]
		bool isRectDrawed();

		/// <summary>
		/// Each ref int is marshaled [In][Out]: the caller's current values are copied to the
		/// native side, and the values it writes are copied back. Callers pass four initialised
		/// locals and read them after the call. For example, if the native side writes 10, 20, 300
		/// and 200, the locals read nLeft 10, nTop 20, nWidth 300 and nHeight 200. Slot 506.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809404)]
		void GetDisplayedArea([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nLeft, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nTop, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nWidth, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nHeight);

		/// <summary>
		/// Uses the same four-value in/out pattern as GetDisplayedArea, but with 32-bit floats. The
		/// native slot writes float-sized storage, so the parameter types must not change to int or
		/// double. Slot 507.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809405)]
		void GetDisplayedAreaMM([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref float nLeft, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref float nTop, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref float nWidth, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref float nHeight);

		/// <summary>
		/// Returns all four rectangle values in one call. GetRectX, GetRectY, GetRectHeight and
		/// GetRectWidth below return them one at a time in slots 509 to 512, where height comes
		/// before width, unlike the parameter order here. Slot 508.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809406)]
		void GetRectValues([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nLeft, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nTop, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nWidth, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nHeight);

		/// <summary>
		/// GetRectX, slot 509. The int comes back through the retval pointer; the native return
		/// value stays the HRESULT.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809407)]
		int GetRectX();

		/// <summary>
		/// GetRectY, slot 510. Four separate single-value calls make four COM round trips, while
		/// GetRectValues fetches the same values in one.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809408)]
		int GetRectY();

		/// <summary>
		/// GetRectHeight is slot 511, declared before GetRectWidth at 512. Declaration order alone
		/// fixes this, so swapping them would return the wrong value with no error.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809409)]
		int GetRectHeight();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809410)]
		int GetRectWidth();

		/// <summary>
		/// The float counterpart of GetRectValues, with [In][Out] floats, in slot 513.
		/// SetRectValuesMM at 514 takes the same four floats by value.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809411)]
		void GetRectValuesMM([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref float nLeft, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref float nTop, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref float nWidth, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref float nHeight);

		/// <summary>
		/// The four floats are passed by value with [In], so nothing is written back. A caller
		/// learns of failure only through an exception, because the method returns void. Slot 514.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809412)]
		void SetRectValuesMM([global::System.Runtime.InteropServices.In]float nLeft, [global::System.Runtime.InteropServices.In]float nTop, [global::System.Runtime.InteropServices.In]float nWidth, [global::System.Runtime.InteropServices.In]float nHeight);

		/// <summary>
		/// A third coordinate variant, using int in/out parameters like GetRectValues, in slot 515.
		/// Its setter is SetRectValuesObject at 517, which is not adjacent because SetRectValues
		/// sits in 516.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809413)]
		void GetRectValuesObject([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nLeft, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nTop, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nWidth, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nHeight);

		/// <summary>
		/// SetRectValues takes four ints by value and writes nothing back. It pairs with
		/// GetRectValues at 508 but sits in slot 516.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809414)]
		void SetRectValues([global::System.Runtime.InteropServices.In]int nLeft, [global::System.Runtime.InteropServices.In]int nTop, [global::System.Runtime.InteropServices.In]int nWidth, [global::System.Runtime.InteropServices.In]int nHeight);

		/// <summary>
		/// Same signature as SetRectValues, in slot 517. Because the two have identical shapes,
		/// swapping their declarations would compile and send the values through the other setter.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809415)]
		void SetRectValuesObject([global::System.Runtime.InteropServices.In]int nLeft, [global::System.Runtime.InteropServices.In]int nTop, [global::System.Runtime.InteropServices.In]int nWidth, [global::System.Runtime.InteropServices.In]int nHeight);

		/// <summary>
		/// PlayGif, slot 518, returns a status. StopGif, at 519, returns void. The AnimateGIF
		/// property at 685 and 686 is a separate pair of slots.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809416)]
		GdPicturePro5.GdPictureStatus PlayGif();

		/// <summary>
		/// StopGif, slot 519, has no result value, so only a failing HRESULT, raised as an
		/// exception, reports a problem.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809417)]
		void StopGif();

		/// <summary>
		/// MarshalAs IUnknown passes an IUnknown pointer. For a managed object, the runtime creates
		/// a COM callable wrapper; for an object that already wraps a native one, it passes the
		/// underlying pointer. Which interfaces the native side then queries for is not declared
		/// here. Slot 520.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809418)]
		GdPicturePro5.GdPictureStatus DisplayFromStream([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IUnknown)] object oStream);

		/// <summary>
		/// Same signature as DisplayFromStream, in slot 521. Keeping the two adjacent and in this
		/// order matters, because either would accept the other's arguments.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809419)]
		GdPicturePro5.GdPictureStatus DisplayFromStreamICM([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IUnknown)] object oStream);

		/// <summary>
		/// DisplayFromURLStop, slot 522, takes no arguments and returns void, so whatever it does
		/// depends only on native state set by earlier calls.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809420)]
		void DisplayFromURLStop();

		/// <summary>
		/// Each BStr parameter is copied into a fresh BSTR for the call and freed by the marshaler
		/// afterwards, so the native side must not keep those pointers. Optional defaults are
		/// compiled into each calling assembly, so changing one here affects only callers rebuilt
		/// against it. nFTPPort defaults to 21, the standard FTP control port. Slot 523.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809421)]
		GdPicturePro5.GdPictureStatus DisplayFromFTP([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sHost, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPath, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sLogin = "", [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPassword = "", [global::System.Runtime.InteropServices.In]int nFTPPort = 21);

		/// <summary>
		/// The buffer size is a 32-bit signed int with no managed-side range check, and the method
		/// returns void, so a rejected value can only surface as an exception. Slot 524.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809422)]
		void SetHttpTransfertBufferSize([global::System.Runtime.InteropServices.In]int nBuffersize);

		/// <summary>
		/// The bool crosses as VARIANT_BOOL, so true arrives natively as -1, not 1. Slot 525.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809423)]
		void SetFtpPassiveMode([global::System.Runtime.InteropServices.In]bool bPassiveMode);

		/// <summary>
		/// nHTTPPort defaults to 80, the standard HTTP port. As with DisplayFromFTP, this default
		/// lives in the compiled callers. Host and path are two separate BSTRs, so nothing on the
		/// managed side splits or joins a URL. Slot 526.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809424)]
		GdPicturePro5.GdPictureStatus DisplayFromURL([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sHost, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPath, [global::System.Runtime.InteropServices.In]int nHTTPPort = 80);

		/// <summary>
		/// Unlike the file and stream loaders, this returns int rather than GdPictureStatus, so
		/// comparing the result with status values needs a cast. The array is passed by reference
		/// with [In][Out], so after the call the caller's variable may refer to a different array
		/// object than the one passed in. Slot 527.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809425)]
		int DisplayFromByteArray([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref global::System.Array arBytes);

		/// <summary>
		/// Same signature and int return as DisplayFromByteArray, in slot 528. The same
		/// by-reference rule applies to arBytes.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809426)]
		int DisplayFromByteArrayICM([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out] ref global::System.Array arBytes);

		/// <summary>
		/// The path is copied into a temporary BSTR for this call only. A status comes back through
		/// retval, and a failing HRESULT throws. Slot 529.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809427)]
		GdPicturePro5.GdPictureStatus DisplayFromFile([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sFilePath);

		/// <summary>
		/// Same shape as DisplayFromFile, in slot 530. Swapping these two declarations would
		/// compile and call the other loader.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809428)]
		GdPicturePro5.GdPictureStatus DisplayFromFileICM([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sFilePath);

		/// <summary>
		/// sPassword has a default that is compiled into each caller, so callers may omit it. The
		/// PDF path and password travel as two temporary BSTRs. Slot 531.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809429)]
		GdPicturePro5.GdPictureStatus DisplayFromPdfFile([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPdfFilePath, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPassword = "");

		/// <summary>
		/// nImageID is a plain int passed by value; what it identifies lives on the native side.
		/// SetNativeImage in slot 570 takes an int of the same name, and GetNativeImage in 569
		/// returns an int. Slot 532.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809430)]
		GdPicturePro5.GdPictureStatus DisplayFromGdPictureImage([global::System.Runtime.InteropServices.In]int nImageID);

		/// <summary>
		/// The bitmap is passed as a 32-bit int by value, not as IntPtr. GetHBitmap at 704 returns
		/// an int and DeleteHBitmap at 705 takes an int of this same name. Slot 533.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809431)]
		GdPicturePro5.GdPictureStatus DisplayFromHBitmap([global::System.Runtime.InteropServices.In]int nHbitmap);

		/// <summary>
		/// DisplayFromClipboardData takes no arguments and returns a status. Slot 534.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809432)]
		GdPicturePro5.GdPictureStatus DisplayFromClipboardData();

		/// <summary>
		/// nGdiDibRef is a 32-bit int passed by value. Slot 535.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809433)]
		GdPicturePro5.GdPictureStatus DisplayFromGdiDib([global::System.Runtime.InteropServices.In]int nGdiDibRef);

		/// <summary>
		/// ZoomIN and ZoomOUT, slots 536 and 537, take no step argument. ZoomStep, an int property
		/// at 623 and 624, is declared further down as a separate pair of slots.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809434)]
		GdPicturePro5.GdPictureStatus ZoomIN();

		/// <summary>
		/// ZoomOUT, slot 537. Like ZoomIN, it returns a status that the caller must check even when
		/// no exception is thrown.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809435)]
		GdPicturePro5.GdPictureStatus ZoomOUT();

		/// <summary>
		/// SetZoom takes a 32-bit float, while the Zoom property is a double. They are distinct
		/// slots, 538 versus 545 and 546. The marshaler passes exactly the declared type, so the
		/// native function must expect a float here.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809436)]
		GdPicturePro5.GdPictureStatus SetZoom([global::System.Runtime.InteropServices.In]float nZoomPercent);

		/// <summary>
		/// This property has only a getter, so it consumes one vtable slot, 539. Adding a setter
		/// would push every later member down by one slot. The value is declared as a 32-bit int.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027117)]
		int hdc
		{
			// The hdc getter, slot 539, is the only accessor of this property.
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027117)]
			get;
		}

		/// <summary>
		/// ScrollBars get and set are slots 540 and 541. ForceScrollBars, the last member of the
		/// interface, is a separate bool property in 720 and 721.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027116)]
		bool ScrollBars
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027116)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027116)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// ClearRect, slot 542, is void and parameterless, like Clear at 657 and CloseImage at 502;
		/// their positions keep them apart.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809437)]
		void ClearRect();

		/// <summary>
		/// EnableMenu get and set are slots 543 and 544. The bool crosses as VARIANT_BOOL in both
		/// directions.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027115)]
		bool EnableMenu
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027115)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027115)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// Zoom is a double, with get at 545 and set at 546. SetZoom100 through SetZoomControl
		/// follow in slots 547 to 551, each returning a status.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027114)]
		double Zoom
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027114)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027114)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// SetZoom100, slot 547. It takes no arguments, unlike SetZoom at 538.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809438)]
		GdPicturePro5.GdPictureStatus SetZoom100();

		/// <summary>
		/// SetZoomFitControl, slot 548, is followed by the width, height and control variants at
		/// 549, 550 and 551, all with identical shapes, so their order alone decides which runs.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809439)]
		GdPicturePro5.GdPictureStatus SetZoomFitControl();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809440)]
		GdPicturePro5.GdPictureStatus SetZoomWidthControl();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809441)]
		GdPicturePro5.GdPictureStatus SetZoomHeightControl();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809442)]
		GdPicturePro5.GdPictureStatus SetZoomControl();

		/// <summary>
		/// Returns a bool as VARIANT_BOOL; the key is copied into a temporary BSTR. LicenseKEY, in
		/// slots 702 and 703, is a separate string property with its own slots. Slot 552.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809443)]
		bool SetLicenseNumber([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sKey);

		/// <summary>
		/// Copy2Clipboard, slot 553, is void, so only an exception reports failure.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809444)]
		void Copy2Clipboard();

		/// <summary>
		/// The four ints are passed by value and nothing is written back. The method returns void,
		/// so a caller learns of failure only through an exception from a failing HRESULT. Slot
		/// 554.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809445)]
		void CopyRegion2Clipboard([global::System.Runtime.InteropServices.In]int nSrcLeft, [global::System.Runtime.InteropServices.In]int nSrcTop, [global::System.Runtime.InteropServices.In]int nWidth, [global::System.Runtime.InteropServices.In]int nHeight);

		/// <summary>
		/// GetTotalFrame, slot 555, returns an int. PageCount, in slots 641 and 642, is a separate
		/// writable int property.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809446)]
		int GetTotalFrame();

		/// <summary>
		/// Redraw, slot 556, returns a status. Refresh, at 691, is a separate void member.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809447)]
		GdPicturePro5.GdPictureStatus Redraw();

		/// <summary>
		/// Rotate90, Rotate180 and Rotate270 sit in slots 557 to 559, and FlipX to FlipX270 in 560
		/// to 563. All share the same parameterless, status-returning shape, so a misordering would
		/// compile and run but call the wrong transformation.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809448)]
		GdPicturePro5.GdPictureStatus Rotate90();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809449)]
		GdPicturePro5.GdPictureStatus Rotate180();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809450)]
		GdPicturePro5.GdPictureStatus Rotate270();

		/// <summary>
		/// FlipX, slot 560. The three FlipX variants after it take 561, 562 and 563, in the order
		/// declared.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809451)]
		GdPicturePro5.GdPictureStatus FlipX();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809452)]
		GdPicturePro5.GdPictureStatus FlipX90();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809453)]
		GdPicturePro5.GdPictureStatus FlipX180();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809454)]
		GdPicturePro5.GdPictureStatus FlipX270();

		/// <summary>
		/// Takes a signed int, whereas BackColor is an unsigned OLE_COLOR. The two are separate
		/// slots, 564 here against 499 and 500, so setting one does not call the other's native
		/// function.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809455)]
		void SetBackGroundColor([global::System.Runtime.InteropServices.In]int nRGBColor);

		/// <summary>
		/// ImageWidth and ImageHeight both declare setters, in slots 566 and 568, so assigning
		/// either compiles and goes straight to the native put function. Their getters are 565 and
		/// 567.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027113)]
		int ImageWidth
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027113)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027113)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
		int ImageHeight
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027112)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// GetNativeImage, slot 569, returns an int through retval. SetNativeImage, at 570, takes
		/// an int named nImageID and returns a status.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809456)]
		int GetNativeImage();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809457)]
		GdPicturePro5.GdPictureStatus SetNativeImage([global::System.Runtime.InteropServices.In]int nImageID);

		/// <summary>
		/// The maximum-position getters take slots 571 and 572 and the current-position getters 573
		/// and 574, each horizontal first. The setters in 575 to 577 take positions by value, and
		/// SetHVScrollBarPosition sets both axes in one call.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809458)]
		int GetHScrollBarMaxPosition();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809459)]
		int GetVScrollBarMaxPosition();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809460)]
		int GetHScrollBarPosition();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809461)]
		int GetVScrollBarPosition();

		/// <summary>
		/// Positions are passed by value as ints, and nothing here checks them against
		/// GetHScrollBarMaxPosition. Slot 575.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809462)]
		void SetHScrollBarPosition([global::System.Runtime.InteropServices.In]int nNewHPosition);

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809463)]
		void SetVScrollBarPosition([global::System.Runtime.InteropServices.In]int nNewVPosition);

		/// <summary>
		/// Sets both axes in one COM call instead of two, horizontal first as in the parameter
		/// order. Slot 577.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809464)]
		void SetHVScrollBarPosition([global::System.Runtime.InteropServices.In]int nNewHPosition, [global::System.Runtime.InteropServices.In]int nNewVPosition);

		/// <summary>
		/// ZoomRect, slot 578, takes no arguments. ZoomArea, at 579, takes an explicit left, top,
		/// width and height by value.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809465)]
		GdPicturePro5.GdPictureStatus ZoomRect();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809466)]
		GdPicturePro5.GdPictureStatus ZoomArea([global::System.Runtime.InteropServices.In]int nLeft, [global::System.Runtime.InteropServices.In]int nTop, [global::System.Runtime.InteropServices.In]int nWidth, [global::System.Runtime.InteropServices.In]int nHeight);

		/// <summary>
		/// The print members start at slot 580 and run through 615. Getters and setters here are
		/// separate methods, not properties, so each direction has its own slot and DispId.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809467)]
		void PrintSetAutoRotation([global::System.Runtime.InteropServices.In]bool bAutoRotation);

		/// <summary>
		/// Width and height are 32-bit floats passed by value. Slot 581.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809468)]
		void PrintSetUserPaperSize([global::System.Runtime.InteropServices.In]float nPaperWidth, [global::System.Runtime.InteropServices.In]float nPaperHeight);

		/// <summary>
		/// Returns a VARIANT_BOOL-marshaled bool. PrintGetPaperBin, at 583, returns the int. Slot
		/// 582.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809469)]
		bool PrintSetPaperBin([global::System.Runtime.InteropServices.In]int nPaperBin);

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809470)]
		int PrintGetPaperBin();

		/// <summary>
		/// PrintGetPaperHeight is slot 584, declared before PrintGetPaperWidth at 585. Both return
		/// float, so a swap would pass the type checks and return the other dimension.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809471)]
		float PrintGetPaperHeight();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809472)]
		float PrintGetPaperWidth();

		/// <summary>
		/// PrintGetImageAlignment, 586, and PrintSetImageAlignment, 587, use a plain int. The
		/// ImageAlignment property at 681 and 682 uses an enum instead.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809473)]
		int PrintGetImageAlignment();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809474)]
		void PrintSetImageAlignment([global::System.Runtime.InteropServices.In]int nImageAlignment);

		/// <summary>
		/// nOrientation is a 16-bit short, unlike the int settings around it. Passing an int
		/// variable needs an explicit cast, and the native slot receives a 16-bit value. Slot 588.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809475)]
		void PrintSetOrientation([global::System.Runtime.InteropServices.In]short nOrientation);

		/// <summary>
		/// PrintGetQuality, 589, and PrintSetQuality, 592, use the PrintQuality enum, while the
		/// color-mode getter and setter at 593 and 594 use plain ints.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809476)]
		GdPicturePro5.PrintQuality PrintGetQuality();

		/// <summary>
		/// MarshalAs BStr on the return makes the runtime convert the returned BSTR to a managed
		/// string and free the native buffer, so callers get an ordinary string. Slot 590.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809477)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		string PrintGetDocumentName();

		/// <summary>
		/// The name is copied into a temporary BSTR for the call only, so a native side that needs
		/// it later must keep its own copy. Slot 591.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809478)]
		void PrintSetDocumentName([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sDocumentName);

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809479)]
		void PrintSetQuality([global::System.Runtime.InteropServices.In]GdPicturePro5.PrintQuality nQuality);

		/// <summary>
		/// PrintGetColorMode, slot 593, returns an int, not an enum, so any meaning of its values
		/// is defined natively.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809480)]
		int PrintGetColorMode();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809481)]
		void PrintSetColorMode([global::System.Runtime.InteropServices.In]int nColorMode);

		/// <summary>
		/// PrintSetCopies, slot 595, is declared before PrintGetCopies at 596, the reverse of the
		/// getter-then-setter order the properties use.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809482)]
		void PrintSetCopies([global::System.Runtime.InteropServices.In]int nCopies);

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809483)]
		int PrintGetCopies();

		/// <summary>
		/// PrintGetStat, slot 597, returns PrinterStatus, an enum distinct from the GdPictureStatus
		/// returned by GetStat at 718.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809484)]
		GdPicturePro5.PrinterStatus PrintGetStat();

		/// <summary>
		/// PrintSetDuplexMode, 598, and PrintGetDuplexMode, 599, exchange a plain int.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809485)]
		void PrintSetDuplexMode([global::System.Runtime.InteropServices.In]int nDuplexMode);

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809486)]
		int PrintGetDuplexMode();

		/// <summary>
		/// The printer name crosses as a temporary BSTR, and the bool result as VARIANT_BOOL. Slot
		/// 600.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809487)]
		bool PrintSetActivePrinter([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPrinterName);

		/// <summary>
		/// nFrom and nTo are two ints passed by value, and nothing here checks their order or
		/// range. Slot 601.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809488)]
		void PrintSetFromToPage([global::System.Runtime.InteropServices.In]int nFrom, [global::System.Runtime.InteropServices.In]int nTo);

		/// <summary>
		/// The returned BSTR is converted and freed by the marshaler. Slot 602.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809489)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		string PrintGetActivePrinter();

		/// <summary>
		/// Two [In][Out] floats: only left and top margins come back, each written into the
		/// caller's variable after the call. Slot 603.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809490)]
		void PrintGetMargins([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref float nLeftMargin, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref float nTopMargin);

		/// <summary>
		/// PrintGetPrintersCount, slot 604, returns an int, and PrintGetPrinterName, at 605, takes
		/// an int by value. Enumerating printers therefore costs one COM call per name, each with
		/// its own BSTR conversion.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809491)]
		int PrintGetPrintersCount();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809492)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		string PrintGetPrinterName([global::System.Runtime.InteropServices.In]int nPrinterNo);

		/// <summary>
		/// PrintSetStdPaperSize, 606, and PrintGetPaperSize, 607, exchange plain ints, separate
		/// from the float size set by PrintSetUserPaperSize at 581.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809493)]
		void PrintSetStdPaperSize([global::System.Runtime.InteropServices.In]int nPaperSize);

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809494)]
		int PrintGetPaperSize();

		/// <summary>
		/// PrintImageDialog, slot 608, returns a bool, while PrintImage at 611 returns void. Only
		/// the dialog and printer-name variants give the caller a result value.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809495)]
		bool PrintImageDialog();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809496)]
		bool PrintImageDialogFit();

		/// <summary>
		/// The four floats are passed by value, in the same order as SetRectValuesMM's parameters.
		/// Slot 610.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809497)]
		bool PrintImageDialogBySize([global::System.Runtime.InteropServices.In]float nDstX, [global::System.Runtime.InteropServices.In]float nDstY, [global::System.Runtime.InteropServices.In]float nWidth, [global::System.Runtime.InteropServices.In]float nHeight);

		/// <summary>
		/// PrintImage, PrintImageFit and PrintImageBySize take slots 611 to 613 and return void, so
		/// failure shows up only as an exception.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809498)]
		void PrintImage();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809499)]
		void PrintImageFit();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809500)]
		void PrintImageBySize([global::System.Runtime.InteropServices.In]float nDstX, [global::System.Runtime.InteropServices.In]float nDstY, [global::System.Runtime.InteropServices.In]float nWidth, [global::System.Runtime.InteropServices.In]float nHeight);

		/// <summary>
		/// Takes a printer name as a BSTR and returns a bool. Slot 614. PrintImageBySize2Printer,
		/// at 615, adds the four float placement values after the name.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809501)]
		bool PrintImage2Printer([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPrinterName);

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809502)]
		bool PrintImageBySize2Printer([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sPrinterName, [global::System.Runtime.InteropServices.In]float nDstX, [global::System.Runtime.InteropServices.In]float nDstY, [global::System.Runtime.InteropServices.In]float nWidth, [global::System.Runtime.InteropServices.In]float nHeight);

		/// <summary>
		/// MouseMode get and set are slots 616 and 617, and the enum crosses as its underlying
		/// integer.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
		GdPicturePro5.ViewerMouseMode MouseMode
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027111)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// CenterOnRect, slot 618, takes no arguments.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809503)]
		void CenterOnRect();

		/// <summary>
		/// GetMouseX, 619, and GetMouseY, 620, are separate calls, so reading both takes two COM
		/// round trips.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809504)]
		int GetMouseX();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809505)]
		int GetMouseY();

		/// <summary>
		/// Uses the same OLE_COLOR-as-uint convention as BackColor, so 0x0000FF00 is pure green.
		/// Attribute order on the property does not matter. Slots 621 and 622.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027110)]
		[global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
		uint RectBorderColor
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027110)]
			[return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027110)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		/// <summary>
		/// ZoomStep is a 32-bit int with get at 623 and set at 624.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027109)]
		int ZoomStep
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027109)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027109)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// RectBorderSize is a 16-bit short, so it cannot hold values above 32767, and assigning an
		/// int needs a cast. Slots 625 and 626.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
		short RectBorderSize
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027108)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// ClipControls get and set are slots 627 and 628.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
		bool ClipControls
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027107)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// ScrollSmallChange, in 629 and 630, and ScrollLargeChange, in 633 and 634, are both
		/// shorts but are not adjacent: GetImageTop and GetImageLeft sit between them in 631 and
		/// 632, top before left.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
		short ScrollSmallChange
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// GetImageTop, slot 631, comes before GetImageLeft at 632. Both return int through retval.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809506)]
		int GetImageTop();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809507)]
		int GetImageLeft();

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
		short ScrollLargeChange
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// Returns a double, matching the Zoom property's type rather than SetZoom's float. Slot
		/// 635.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809508)]
		double GetMaxZoom();

		/// <summary>
		/// VerticalResolution, in 636 and 637, is declared before HorizontalResolution, in 638 and
		/// 639. Both are 32-bit floats.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
		float VerticalResolution
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
		float HorizontalResolution
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// GetLicenseMode, slot 640, returns an int.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809509)]
		int GetLicenseMode();

		/// <summary>
		/// PageCount and CurrentPage are both writable ints in slots 641 to 644. Nothing here ties
		/// CurrentPage to the range of PageCount.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
		int PageCount
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
		int CurrentPage
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// GetVersion, slot 645, returns a double.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809510)]
		double GetVersion();

		/// <summary>
		/// SilentMode get and set are slots 646 and 647.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
		bool SilentMode
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// PdfDpiRendering is an int with get at 648 and set at 649.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
		int PdfDpiRendering
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// The lowercase member name has no effect on early-bound calls, which use slots 650 and
		/// 651.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
		bool pdfForceTemporaryMode
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// ImageForceTemporaryMode, 652 and 653, directly follows pdfForceTemporaryMode with the
		/// same bool shape.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
		bool ImageForceTemporaryMode
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// SkipImageResolution get and set are slots 654 and 655.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
		bool SkipImageResolution
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// Getter only, like hdc, so it consumes one slot, 656. The value is declared as a 32-bit
		/// int.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027095)]
		int hwnd
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027095)]
			get;
		}

		/// <summary>
		/// Clear, slot 657, is separate from ClearRect at 542 and CloseImage at 502, although all
		/// three are void and parameterless.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809511)]
		void Clear();

		/// <summary>
		/// LockControl get and set are slots 658 and 659.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
		bool LockControl
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// ZoomMode, 660 and 661, is followed by PdfRenderingMode, RectBorderStyle and RectDrawMode
		/// in 662 to 667. Each enum crosses as its underlying integer.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
		GdPicturePro5.ViewerZoomMode ZoomMode
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
		GdPicturePro5.ViewerPdfRenderingMode PdfRenderingMode
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
		GdPicturePro5.ViewerRectBorderStyle RectBorderStyle
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
		GdPicturePro5.ViewerRectDrawMode RectDrawMode
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// Enabled get and set are slots 668 and 669.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
		bool Enabled
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// EnableMouseWheel, 670 and 671, is a bool. MouseWheelMode, at 712 and 713, is a separate
		/// enum property.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
		bool EnableMouseWheel
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// ExifTagCount, 672, and IPTCTagCount, 673, return int counts. The per-tag getters in 674
		/// to 678 each take an int nTagNo by value.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809512)]
		int ExifTagCount();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809513)]
		int IPTCTagCount();

		/// <summary>
		/// The returned BSTR is converted to a managed string and freed by the marshaler.
		/// ExifTagGetName is 674 and ExifTagGetValue is 675.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809514)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		string ExifTagGetName([global::System.Runtime.InteropServices.In]int nTagNo);

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809515)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		string ExifTagGetValue([global::System.Runtime.InteropServices.In]int nTagNo);

		/// <summary>
		/// ExifTagGetID, slot 676, returns an int for the given nTagNo.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809516)]
		int ExifTagGetID([global::System.Runtime.InteropServices.In]int nTagNo);

		/// <summary>
		/// IPTCTagGetID, slot 677, is declared before the IPTC value getter, the reverse of the
		/// Exif order.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809517)]
		int IPTCTagGetID([global::System.Runtime.InteropServices.In]int nTagNo);

		/// <summary>
		/// IPTCTagGetValueString, slot 678, returns a converted BSTR.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809518)]
		[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
		string IPTCTagGetValueString([global::System.Runtime.InteropServices.In]int nTagNo);

		/// <summary>
		/// Two by-value inputs and two [In][Out] outputs: the caller's nImageX and nImageY are sent
		/// in, then overwritten with whatever the native side writes. CoordImageToObject, at 680,
		/// mirrors this with inputs and outputs swapped. Slot 679.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809519)]
		void CoordObjectToImage([global::System.Runtime.InteropServices.In]int nObjectX, [global::System.Runtime.InteropServices.In]int nObjectY, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nImageX, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nImageY);

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809520)]
		void CoordImageToObject([global::System.Runtime.InteropServices.In]int nImageX, [global::System.Runtime.InteropServices.In]int nImageY, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nObjectX, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.Out]ref int nObjectY);

		/// <summary>
		/// ImageAlignment get and set are 681 and 682, and ImagePosition follows at 683 and 684.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
		GdPicturePro5.ViewerImageAlignment ImageAlignment
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
		GdPicturePro5.ViewerImagePosition ImagePosition
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// AnimateGIF, 685 and 686, is a bool property separate from PlayGif at 518 and StopGif at
		/// 519.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
		bool AnimateGIF
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// Appearance, 687 and 688, and BackStyle, 689 and 690, are enum properties.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
		GdPicturePro5.ViewerAppearance Appearance
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
		GdPicturePro5.ViewerBackStyleMode BackStyle
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// Refresh, slot 691, is void, while Redraw at 556 returns a status.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809521)]
		void Refresh();

		/// <summary>
		/// nIdxMenu is passed by value and the caption as a temporary BSTR. Slot 692.
		/// SetItemMenuEnabled, at 693, takes the same index with a VARIANT_BOOL.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809522)]
		void SetItemMenuCaption([global::System.Runtime.InteropServices.In]int nIdxMenu, [global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sNewMenuCaption);

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809523)]
		void SetItemMenuEnabled([global::System.Runtime.InteropServices.In]int nIdxMenu, [global::System.Runtime.InteropServices.In]bool bEnabled);

		/// <summary>
		/// ScrollOptimization get and set are slots 694 and 695.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
		bool ScrollOptimization
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// GetHeightMM, 696, precedes GetWidthMM, 697. Both return float.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809524)]
		float GetHeightMM();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809525)]
		float GetWidthMM();

		/// <summary>
		/// The property shares its name with its enum type. The type is written fully qualified, so
		/// it names the enum, while ViewerQuality on an instance names the property. Slots 698 and
		/// 699.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
		GdPicturePro5.ViewerQuality ViewerQuality
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// ViewerQualityAuto get and set are slots 700 and 701.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
		bool ViewerQualityAuto
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// A string property: the getter's BSTR is converted to a managed string and freed, and the
		/// setter sends a temporary BSTR. The MarshalAs sits on the return of one accessor and the
		/// parameter of the other. Slots 702 and 703.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
		string LicenseKEY
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
			[return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
			[param: global::System.Runtime.InteropServices.In]
			[param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// GetHBitmap, slot 704, returns an int. DeleteHBitmap, at 705, takes an int named
		/// nHbitmap, as DisplayFromHBitmap at 533 does.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809526)]
		int GetHBitmap();

		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809527)]
		void DeleteHBitmap([global::System.Runtime.InteropServices.In]int nHbitmap);

		/// <summary>
		/// PdfDisplayFormField, 706 and 707, and ForcePictureMode, 708 and 709, are bools.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
		bool PdfDisplayFormField
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
		bool ForcePictureMode
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// KeepImagePosition get and set are slots 710 and 711.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
		bool KeepImagePosition
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// MouseWheelMode is an enum property in slots 712 and 713.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
		GdPicturePro5.ViewerMouseWheelMode MouseWheelMode
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// ViewerDrop, 714 and 715, and DisableAutoFocus, 716 and 717, are bools that cross as
		/// VARIANT_BOOL.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
		bool ViewerDrop
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		[global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
		bool DisableAutoFocus
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// GetStat, slot 718, returns a GdPictureStatus with no arguments. Returning a status does
		/// not by itself raise an exception; only the HRESULT does.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809528)]
		GdPicturePro5.GdPictureStatus GetStat();

		/// <summary>
		/// The icon path is copied into a temporary BSTR. Slot 719.
		/// </summary>
		[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[global::System.Runtime.InteropServices.DispIdAttribute(1610809529)]
		void SetMouseIcon([global::System.Runtime.InteropServices.In][global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sIconPath);

		/// <summary>
		/// The last member, in slots 720 and 721. Its DispId, 1745027259, lies outside the
		/// descending run the other properties use, which shows that DispIds are assigned
		/// independently of position. A member added after it would take slot 722 whatever its
		/// DispId, and the native object must have a matching function there.
		/// </summary>
		[global::System.Runtime.InteropServices.DispIdAttribute(1745027259)]
		bool ForceScrollBars
		{
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027259)]
			get;
			[global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[global::System.Runtime.InteropServices.DispIdAttribute(1745027259)]
			[param: global::System.Runtime.InteropServices.In]
			set;
		}

	}
	#pragma warning restore CS1591
}
