/*
 * Connects the viewer control's outgoing notifications to .NET events on the AxGdViewerCnt
 * wrapper. AxGdViewerCntEventMulticaster implements the __GdViewerCnt interface. Each of its
 * methods packs the call's arguments into one of the small event classes above it, or into an
 * empty EventArgs, and passes that object to the matching RaiseOn method on the parent wrapper.
 * For parameters passed by ref, the method then copies the event object's fields back, so handlers
 * can change values the caller will see. Arguments passed by value are not copied back.
 */
using System;
using System.Drawing;
using System.Drawing.Design;
using System.Windows.Forms;
using AxHost = System.Windows.Forms.AxHost;
using RegistryKey = Microsoft.Win32.RegistryKey;
using Registry = Microsoft.Win32.Registry;
using Marshal = System.Runtime.InteropServices.Marshal;
namespace AxGdPicturePro5
{
	/// <summary>
	/// Fields are public and writable on purpose. MouseUpControl reads all four back after the
	/// handlers return, so a change made here reaches the caller through its ref parameters.
	/// </summary>
	public class __GdViewerCnt_MouseUpControlEvent
	{
		public short button;
		
		public short shift;
		
		public float x;
		
		public float y;
		
		public __GdViewerCnt_MouseUpControlEvent(short button, short shift, float x, float y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}
	
	public class __GdViewerCnt_MouseDownControlEvent
	{
		public short button;
		
		public short shift;
		
		public float x;
		
		public float y;
		
		public __GdViewerCnt_MouseDownControlEvent(short button, short shift, float x, float y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}
	
	public class __GdViewerCnt_MouseMoveControlEvent
	{
		public short button;
		
		public short shift;
		
		public float x;
		
		public float y;
		
		public __GdViewerCnt_MouseMoveControlEvent(short button, short shift, float x, float y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}
	
	/// <summary>
	/// Both keyAscii and shift are copied back by KeyDownControl once the handlers finish. A
	/// handler can therefore replace either value, and the caller receives the new one.
	/// </summary>
	public class __GdViewerCnt_KeyDownControlEvent
	{
		public short keyAscii;
		
		public short shift;
		
		public __GdViewerCnt_KeyDownControlEvent(short keyAscii, short shift)
		{
			this.keyAscii = keyAscii;
			this.shift = shift;
		}
	}
	
	public class __GdViewerCnt_KeyUpControlEvent
	{
		public short keyAscii;
		
		public short shift;
		
		public __GdViewerCnt_KeyUpControlEvent(short keyAscii, short shift)
		{
			this.keyAscii = keyAscii;
			this.shift = shift;
		}
	}
	
	public class __GdViewerCnt_KeyPressControlEvent
	{
		public short keyAscii;
		
		public __GdViewerCnt_KeyPressControlEvent(short keyAscii)
		{
			this.keyAscii = keyAscii;
		}
	}
	
	/// <summary>
	/// sFilesPath is an untyped System.Array. nFilesCount is kept beside it but is not checked
	/// against the array's length. FilesDrop copies only sFilesPath back to the caller.
	/// </summary>
	public class __GdViewerCnt_FilesDropEvent
	{
		public System.Array sFilesPath;
		
		public int nFilesCount;
		
		public __GdViewerCnt_FilesDropEvent(System.Array sFilesPath, int nFilesCount)
		{
			this.sFilesPath = sFilesPath;
			this.nFilesCount = nFilesCount;
		}
	}
	
	public class __GdViewerCnt_FileDropEvent
	{
		public string sFilePath;
		
		public __GdViewerCnt_FileDropEvent(string sFilePath)
		{
			this.sFilePath = sFilePath;
		}
	}
	
	public class __GdViewerCnt_RotationEvent
	{
		public GdPicturePro5.RotateFlipType nRotation;
		
		public __GdViewerCnt_RotationEvent(GdPicturePro5.RotateFlipType nRotation)
		{
			this.nRotation = nRotation;
		}
	}
	
	/// <summary>
	/// All three values arrive by value. A handler may change them, but DataReceived never copies
	/// them back.
	/// </summary>
	public class __GdViewerCnt_DataReceivedEvent
	{
		public int nPercentProgress;
		
		public int nLeftToTransfer;
		
		public int nTotalLength;
		
		public __GdViewerCnt_DataReceivedEvent(int nPercentProgress, int nLeftToTransfer, int nTotalLength)
		{
			this.nPercentProgress = nPercentProgress;
			this.nLeftToTransfer = nLeftToTransfer;
			this.nTotalLength = nTotalLength;
		}
	}
	
	/// <summary>
	/// One instance serves a single parent wrapper. The parent is set in the constructor and never
	/// changes, and it is the target of each RaiseOn call this class makes.
	/// </summary>
	public class AxGdViewerCntEventMulticaster:GdPicturePro5.__GdViewerCnt
	{
		/// <summary>
		/// Besides receiving the RaiseOn calls, the parent is also passed as the sender argument,
		/// so handlers see the wrapper control rather than this multicaster.
		/// </summary>
		private AxGdViewerCnt parent;
		
		public AxGdViewerCntEventMulticaster(AxGdViewerCnt parent)
		{
			this.parent = parent;
		}
		
		/// <summary>
		/// Notifications that carry no data build a new EventArgs on each call rather than sharing
		/// one instance.
		/// </summary>
		public virtual void PaintControl()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnPaintControl(parent, e);
		}
		
		public virtual void  ResizeControl()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnResizeControl(parent, e);
		}
		
		/// <summary>
		/// Steps run in a fixed order: copy the ref values into the event object, raise the event,
		/// then write the fields back. For example, if a handler sets e.x to 10, the caller's x is
		/// 10 when this method returns.
		/// </summary>
		public virtual void  MouseUpControl(ref short button, ref short shift, ref float x, ref float y)
		{
			__GdViewerCnt_MouseUpControlEvent e = new __GdViewerCnt_MouseUpControlEvent(button, shift, x, y);
			parent.RaiseOnMouseUpControl(parent, e);
			button = e.button;
			shift = e.shift;
			x = e.x;
			y = e.y;
		}
		
		public virtual void  MouseDownControl(ref short button, ref short shift, ref float x, ref float y)
		{
			__GdViewerCnt_MouseDownControlEvent e = new __GdViewerCnt_MouseDownControlEvent(button, shift, x, y);
			parent.RaiseOnMouseDownControl(parent, e);
			button = e.button;
			shift = e.shift;
			x = e.x;
			y = e.y;
		}
		
		public virtual void  DblClickControl()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnDblClickControl(parent, e);
		}
		
		public virtual void  ClickControl()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnClickControl(parent, e);
		}
		
		public virtual void  MouseMoveControl(ref short button, ref short shift, ref float x, ref float y)
		{
			__GdViewerCnt_MouseMoveControlEvent e = new __GdViewerCnt_MouseMoveControlEvent(button, shift, x, y);
			parent.RaiseOnMouseMoveControl(parent, e);
			button = e.button;
			shift = e.shift;
			x = e.x;
			y = e.y;
		}
		
		public virtual void  KeyDownControl(ref short keyAscii, ref short shift)
		{
			__GdViewerCnt_KeyDownControlEvent e = new __GdViewerCnt_KeyDownControlEvent(keyAscii, shift);
			parent.RaiseOnKeyDownControl(parent, e);
			keyAscii = e.keyAscii;
			shift = e.shift;
		}
		
		public virtual void  KeyUpControl(ref short keyAscii, ref short shift)
		{
			__GdViewerCnt_KeyUpControlEvent e = new __GdViewerCnt_KeyUpControlEvent(keyAscii, shift);
			parent.RaiseOnKeyUpControl(parent, e);
			keyAscii = e.keyAscii;
			shift = e.shift;
		}
		
		public virtual void  KeyPressControl(ref short keyAscii)
		{
			__GdViewerCnt_KeyPressControlEvent e = new __GdViewerCnt_KeyPressControlEvent(keyAscii);
			parent.RaiseOnKeyPressControl(parent, e);
			keyAscii = e.keyAscii;
		}
		
		public virtual void  Display()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnDisplay(parent, e);
		}
		
		public virtual void  PictureChanged()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnPictureChanged(parent, e);
		}
		
		public virtual void  PictureChange()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnPictureChange(parent, e);
		}
		
		/// <summary>
		/// Only the array reference is written back, so a handler that assigns a new array to
		/// e.sFilesPath hands that array to the caller. nFilesCount is passed by value, and changes
		/// to it are not returned.
		/// </summary>
		public virtual void  FilesDrop(ref System.Array sFilesPath, int nFilesCount)
		{
			__GdViewerCnt_FilesDropEvent e = new __GdViewerCnt_FilesDropEvent(sFilesPath, nFilesCount);
			parent.RaiseOnFilesDrop(parent, e);
			sFilesPath = e.sFilesPath;
		}
		
		/// <summary>
		/// sFilePath is passed by value. A handler's change to e.sFilePath stays in the event
		/// object only.
		/// </summary>
		public virtual void  FileDrop(string sFilePath)
		{
			__GdViewerCnt_FileDropEvent e = new __GdViewerCnt_FileDropEvent(sFilePath);
			parent.RaiseOnFileDrop(parent, e);
		}
		
		public virtual void  PageChange()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnPageChange(parent, e);
		}
		
		/// <summary>
		/// nRotation is passed by value, so the handlers only read it. Nothing is returned to the
		/// caller.
		/// </summary>
		public virtual void  Rotation(GdPicturePro5.RotateFlipType nRotation)
		{
			__GdViewerCnt_RotationEvent e = new __GdViewerCnt_RotationEvent(nRotation);
			parent.RaiseOnRotation(parent, e);
		}
		
		public virtual void  ScrollControl()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnScrollControl(parent, e);
		}
		
		public virtual void  ZoomChange()
		{
			System.EventArgs e = new System.EventArgs();
			parent.RaiseOnZoomChange(parent, e);
		}
		
		/// <summary>
		/// The progress values are passed by value. This notification only reports; handlers cannot
		/// send anything back through it.
		/// </summary>
		public virtual void  DataReceived(int nPercentProgress, int nLeftToTransfer, int nTotalLength)
		{
			__GdViewerCnt_DataReceivedEvent e = new __GdViewerCnt_DataReceivedEvent(nPercentProgress, nLeftToTransfer, nTotalLength);
			parent.RaiseOnDataReceived(parent, e);
		}
	}
}
