/*
 * Declares two dispatch-only COM interfaces, __GdViewer and __GdViewerCnt, which have identical
 * member lists. It also declares one managed delegate for each member of each interface, with a
 * parameter list that matches that member exactly. Calls on the interfaces are bound through
 * IDispatch by the DispId attribute on each method, so both interfaces use the same numbering from
 * 1 to 20 and differ only in their Guid. The delegates carry no COM identity of their own. They
 * give managed code typed handler signatures for the same twenty calls.
 */
namespace GdPicturePro5
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Security;

    /// <summary>
    /// Because the interface is IDispatch-only, members are reached by DispId through Invoke rather
    /// than by vtable slot. Reordering the declarations therefore changes nothing, while editing a
    /// DispId or the Guid breaks the binding to the COM side. The type library flags mark it as
    /// dispatchable, non-extensible and hidden.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FHidden), Guid("BEB46478-2112-40EF-8ECA-B5FF6A905CAA")]
    public interface __GdViewer
    {
        /// <summary>
        /// InternalCall with no body means the runtime supplies the call. The three integers arrive
        /// by value and in only, so a handler cannot hand changed values back.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
        void DataReceived([In] int nPercentProgress, [In] int nLeftToTransfer, [In] int nTotalLength);
        [DispId(2), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ZoomChange();
        [DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ScrollControl();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(4)]
        void Rotation([In] RotateFlipType nRotation);
        [DispId(5), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PageChange();
        [DispId(6), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void FileDrop([MarshalAs(UnmanagedType.BStr), In] string sFilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(7)]
        void FilesDrop([In, Out] ref Array sFilesPath, [In] int nFilesCount);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(8)]
        void PictureChange();
        [DispId(9), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PictureChanged();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(10)]
        void Display();
        [DispId(11), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyPressControl([In, Out] ref short KeyAscii);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(12)]
        void KeyUpControl([In, Out] ref short KeyAscii, [In, Out] ref short shift);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(13)]
        void KeyDownControl([In, Out] ref short KeyAscii, [In, Out] ref short shift);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(14)]
        void MouseMoveControl([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(15)]
        void ClickControl();
        /// <summary>
        /// 0x10 through 0x13 are 16 through 19. With 15 above and 20 at PaintControl, the DispIds
        /// stay contiguous from 1 to 20.
        /// </summary>
        [DispId(0x10), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DblClickControl();
        [DispId(0x11), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseDownControl([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);
        [DispId(0x12), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseUpControl([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x13)]
        void ResizeControl();
        [DispId(20), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PaintControl();
    }

    /// <summary>
    /// Same twenty members, parameter lists and DispIds as __GdViewer; only the Guid differs. A
    /// DispId such as 7 names FilesDrop in both, yet a QueryInterface for one interface's Guid will
    /// not return the other.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("A052F0D6-DB41-457E-9E4F-E19337742E2B"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FHidden)]
    public interface __GdViewerCnt
    {
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DataReceived([In] int nPercentProgress, [In] int nLeftToTransfer, [In] int nTotalLength);
        [DispId(2), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ZoomChange();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        void ScrollControl();
        [DispId(4), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Rotation([In] RotateFlipType nRotation);
        [DispId(5), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PageChange();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(6)]
        void FileDrop([In, MarshalAs(UnmanagedType.BStr)] string sFilePath);
        [DispId(7), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void FilesDrop([In, Out] ref Array sFilesPath, [In] int nFilesCount);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(8)]
        void PictureChange();
        [DispId(9), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PictureChanged();
        [DispId(10), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Display();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(11)]
        void KeyPressControl([In, Out] ref short KeyAscii);
        [DispId(12), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyUpControl([In, Out] ref short KeyAscii, [In, Out] ref short shift);
        [DispId(13), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyDownControl([In, Out] ref short KeyAscii, [In, Out] ref short shift);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(14)]
        void MouseMoveControl([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);
        [DispId(15), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ClickControl();
        [DispId(0x10), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DblClickControl();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x11)]
        void MouseDownControl([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x12)]
        void MouseUpControl([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);
        [DispId(0x13), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ResizeControl();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(20)]
        void PaintControl();
    }

    /// <summary>
    /// ComVisible(false) keeps these delegates out of COM type export, so they serve managed code
    /// only. This first group follows __GdViewerCnt and is ordered alphabetically by member name,
    /// not by DispId.
    /// </summary>
    [ComVisible(false)]
    public delegate void __GdViewerCnt_ClickControlEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewerCnt_DataReceivedEventHandler([In] int nPercentProgress, [In] int nLeftToTransfer, [In] int nTotalLength);

    [ComVisible(false)]
    public delegate void __GdViewerCnt_DblClickControlEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewerCnt_DisplayEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewerCnt_FileDropEventHandler([MarshalAs(UnmanagedType.BStr), In] string sFilePath);

    /// <summary>
    /// The ref Array mirrors the in-out array of FilesDrop, so a handler created from this delegate
    /// can swap the array the caller sees.
    /// </summary>
    [ComVisible(false)]
    public delegate void __GdViewerCnt_FilesDropEventHandler([In, Out] ref Array sFilesPath, [In] int nFilesCount);

    [ComVisible(false)]
    public delegate void __GdViewerCnt_KeyDownControlEventHandler([In, Out] ref short KeyAscii, [In, Out] ref short shift);

    [ComVisible(false)]
    public delegate void __GdViewerCnt_KeyPressControlEventHandler([In, Out] ref short KeyAscii);

    [ComVisible(false)]
    public delegate void __GdViewerCnt_KeyUpControlEventHandler([In, Out] ref short KeyAscii, [In, Out] ref short shift);

    /// <summary>
    /// All four mouse parameters stay ref, matching the interface method. A method whose parameters
    /// are taken by value will therefore not convert to this delegate.
    /// </summary>
    [ComVisible(false)]
    public delegate void __GdViewerCnt_MouseDownControlEventHandler([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);

    [ComVisible(false)]
    public delegate void __GdViewerCnt_MouseMoveControlEventHandler([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);

    [ComVisible(false)]
    public delegate void __GdViewerCnt_MouseUpControlEventHandler([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);

    [ComVisible(false)]
    public delegate void __GdViewerCnt_PageChangeEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewerCnt_PaintControlEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewerCnt_PictureChangeEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewerCnt_PictureChangedEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewerCnt_ResizeControlEventHandler();

    /// <summary>
    /// RotateFlipType is taken by value here, as in the interface, so a Rotation handler cannot
    /// return a changed value.
    /// </summary>
    [ComVisible(false)]
    public delegate void __GdViewerCnt_RotationEventHandler([In] RotateFlipType nRotation);

    [ComVisible(false)]
    public delegate void __GdViewerCnt_ScrollControlEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewerCnt_ZoomChangeEventHandler();

    /// <summary>
    /// Second group, with one delegate per __GdViewer member. Each has the same signature as its
    /// __GdViewerCnt_ counterpart, but the two delegate types are distinct, so an instance of one
    /// cannot be assigned to a variable of the other. The same method can still be used to create
    /// either.
    /// </summary>
    [ComVisible(false)]
    public delegate void __GdViewer_ClickControlEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewer_DataReceivedEventHandler([In] int nPercentProgress, [In] int nLeftToTransfer, [In] int nTotalLength);

    [ComVisible(false)]
    public delegate void __GdViewer_DblClickControlEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewer_DisplayEventHandler();

    /// <summary>
    /// BSTR in-only marshaling, as on the FileDrop interface methods.
    /// </summary>
    [ComVisible(false)]
    public delegate void __GdViewer_FileDropEventHandler([MarshalAs(UnmanagedType.BStr), In] string sFilePath);

    [ComVisible(false)]
    public delegate void __GdViewer_FilesDropEventHandler([In, Out] ref Array sFilesPath, [In] int nFilesCount);

    [ComVisible(false)]
    public delegate void __GdViewer_KeyDownControlEventHandler([In, Out] ref short KeyAscii, [In, Out] ref short shift);

    [ComVisible(false)]
    public delegate void __GdViewer_KeyPressControlEventHandler([In, Out] ref short KeyAscii);

    /// <summary>
    /// Both values are in-out, like KeyUpControl on the interfaces.
    /// </summary>
    [ComVisible(false)]
    public delegate void __GdViewer_KeyUpControlEventHandler([In, Out] ref short KeyAscii, [In, Out] ref short shift);

    [ComVisible(false)]
    public delegate void __GdViewer_MouseDownControlEventHandler([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);

    [ComVisible(false)]
    public delegate void __GdViewer_MouseMoveControlEventHandler([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);

    [ComVisible(false)]
    public delegate void __GdViewer_MouseUpControlEventHandler([In, Out] ref short Button, [In, Out] ref short shift, [In, Out] ref float X, [In, Out] ref float y);

    [ComVisible(false)]
    public delegate void __GdViewer_PageChangeEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewer_PaintControlEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewer_PictureChangeEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewer_PictureChangedEventHandler();

    [ComVisible(false)]
    public delegate void __GdViewer_ResizeControlEventHandler();

    /// <summary>
    /// Same by-value RotateFlipType as the __GdViewerCnt_ version.
    /// </summary>
    [ComVisible(false)]
    public delegate void __GdViewer_RotationEventHandler([In] RotateFlipType nRotation);

    [ComVisible(false)]
    public delegate void __GdViewer_ScrollControlEventHandler();

    /// <summary>
    /// Last of the twenty __GdViewer_ delegates. ZoomChange takes no arguments, so a handler learns
    /// only that the call arrived.
    /// </summary>
    [ComVisible(false)]
    public delegate void __GdViewer_ZoomChangeEventHandler();

}
