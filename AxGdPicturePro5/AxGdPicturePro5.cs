namespace AxGdPicturePro5 {
  using System;
  using System.Drawing;
  using System.Windows.Forms;

  #region //Event classes
  /// <summary> Represents the MouseUpControl event definition.
  /// </summary>
  public class __GdViewer_MouseUpControlEvent {
    /// <summary> Corresponding field.
    /// </summary>
    public short button;
    /// <summary> Corresponding field.
    /// </summary>
    public short shift;
    /// <summary> Corresponding field.
    /// </summary>
    public float x;
    /// <summary> Corresponding field.
    /// </summary>
    public float y;
    /// <summary> Constructor.
    /// </summary>
    public __GdViewer_MouseUpControlEvent(short button, short shift, float x, float y) {
      // Fields are public and writable on purpose: after handlers run, the multicaster reads them
      // back into the component's by-reference parameters.
      this.button = button;
      this.shift = shift;
      this.x = x;
      this.y = y;
    }
  }

  /// <summary> Represents the MouseDownControl event definition.
  /// </summary>
  public class __GdViewer_MouseDownControlEvent {
    /// <summary> Corresponding field.
    /// </summary>
    public short button;
    /// <summary> Corresponding field.
    /// </summary>
    public short shift;
    /// <summary> Corresponding field.
    /// </summary>
    public float x;
    /// <summary> Corresponding field.
    /// </summary>
    public float y;
    /// <summary> Constructor.
    /// </summary>
    public __GdViewer_MouseDownControlEvent(short button, short shift, float x, float y) {
      this.button = button;
      this.shift = shift;
      this.x = x;
      this.y = y;
    }
  }

  /// <summary> Represents the MouseMoveControl event definition.
  /// </summary>
  public class __GdViewer_MouseMoveControlEvent {
    /// <summary> Corresponding field.
    /// </summary>
    public short button;
    /// <summary> Corresponding field.
    /// </summary>
    public short shift;
    /// <summary> Corresponding field.
    /// </summary>
    public float x;
    /// <summary> Corresponding field.
    /// </summary>
    public float y;
    /// <summary> Constructor.
    /// </summary>
    public __GdViewer_MouseMoveControlEvent(short button, short shift, float x, float y) {
      this.button = button;
      this.shift = shift;
      this.x = x;
      this.y = y;
    }
  }

  /// <summary> Represents the KeyDownControl event definition.
  /// </summary>
  public class __GdViewer_KeyDownControlEvent {
    /// <summary> Corresponding field.
    /// </summary>
    public short keyAscii;
    /// <summary> Corresponding field.
    /// </summary>
    public short shift;
    /// <summary> Constructor.
    /// </summary>
    public __GdViewer_KeyDownControlEvent(short keyAscii, short shift) {
      // keyAscii and shift stay writable so a handler's change reaches the component through the
      // multicaster's copy-back.
      this.keyAscii = keyAscii;
      this.shift = shift;
    }
  }

  /// <summary> Represents the KeyUpControl event definition.
  /// </summary>
  public class __GdViewer_KeyUpControlEvent {
    /// <summary> Corresponding field.
    /// </summary>
    public short keyAscii;
    /// <summary> Corresponding field.
    /// </summary>
    public short shift;
    /// <summary> Constructor.
    /// </summary>
    public __GdViewer_KeyUpControlEvent(short keyAscii, short shift) {
      this.keyAscii = keyAscii;
      this.shift = shift;
    }
  }

  /// <summary> Represents the KeyPressControl event definition.
  /// </summary>
  public class __GdViewer_KeyPressControlEvent {
    /// <summary> Corresponding field.
    /// </summary>
    public short keyAscii;
    /// <summary> Constructor.
    /// </summary>
    public __GdViewer_KeyPressControlEvent(short keyAscii) {
      this.keyAscii = keyAscii;
    }
  }

  /// <summary> Represents the FilesDrop event definition.
  /// </summary>
  public class __GdViewer_FilesDropEvent {
    /// <summary> Corresponding field.
    /// </summary>
    public System.Array sFilesPath;
    /// <summary> Corresponding field.
    /// </summary>
    public int nFilesCount;
    /// <summary> Constructor.
    /// </summary>
    public __GdViewer_FilesDropEvent(System.Array sFilesPath, int nFilesCount) {
      // nFilesCount is stored as given; the code does not check it against the length of
      // sFilesPath.
      this.sFilesPath = sFilesPath;
      this.nFilesCount = nFilesCount;
    }
  }

  /// <summary> Represents the FileDrop event definition.
  /// </summary>
  public class __GdViewer_FileDropEvent {
    /// <summary> Corresponding field.
    /// </summary>
    public string sFilePath;
    /// <summary> Constructor.
    /// </summary>
    public __GdViewer_FileDropEvent(string sFilePath) {
      this.sFilePath = sFilePath;
    }
  }

  /// <summary> Represents the Rotation event definition.
  /// </summary>
  public class __GdViewer_RotationEvent {
    /// <summary> Corresponding field.
    /// </summary>
    public GdPicturePro5.RotateFlipType nRotation;
    /// <summary> Constructor.
    /// </summary>
    public __GdViewer_RotationEvent(GdPicturePro5.RotateFlipType nRotation) {
      this.nRotation = nRotation;
    }
  }

  /// <summary> Represents the DataReceived event definition.
  /// </summary>
  public class __GdViewer_DataReceivedEvent {
    /// <summary> Corresponding field.
    /// </summary>
    public int nPercentProgress;
    /// <summary> Corresponding field.
    /// </summary>
    public int nLeftToTransfer;
    /// <summary> Corresponding field.
    /// </summary>
    public int nTotalLength;
    /// <summary> Constructor.
    /// </summary>
    public __GdViewer_DataReceivedEvent(int nPercentProgress, int nLeftToTransfer, int nTotalLength) {
      // The three values are stored as received; nothing here checks that nPercentProgress is
      // within 0 to 100 or that nLeftToTransfer does not exceed nTotalLength.
      this.nPercentProgress = nPercentProgress;
      this.nLeftToTransfer = nLeftToTransfer;
      this.nTotalLength = nTotalLength;
    }
  }
  #endregion //Event classes

  /// <summary> The AxGdViewerEventMulticaster class raises the managed AX events.
  /// </summary>
  public class AxGdViewerEventMulticaster : GdPicturePro5.__GdViewer {
    /// <summary>
    /// Every event is raised through this parent; the multicaster holds no other state and simply
    /// forwards each component callback to the wrapper's matching Raise method.
    /// </summary>
    private AxGdViewer parent;

    /// <summary> Constructor.
    /// </summary>
    public AxGdViewerEventMulticaster(AxGdViewer parent) {
      // The parent reference is kept for the multicaster's lifetime and is used as both the target
      // and the sender of every raised event.
      this.parent = parent;
    }

    /// <summary> Fires the PaintControl event. 
    /// </summary>
    public virtual void PaintControl() {
      // Argument-less component events get a fresh EventArgs per call and pass the wrapper, not
      // the multicaster, as sender.
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnPaintControl(parent, e);
    }

    /// <summary> Fires the ResizeControl event. 
    /// </summary>
    public virtual void ResizeControl() {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnResizeControl(parent, e);
    }

    /// <summary> Fires the MouseUpControl event. 
    /// </summary>
    /// <param name="button"> Corresponding field.</param>
    /// <param name="shift"> Corresponding field.</param>
    /// <param name="x"> Corresponding field.</param>
    /// <param name="y"> Corresponding field.</param>
    public virtual void MouseUpControl(ref short button, ref short shift, ref float x, ref float y) {
      // The component passes these values by reference; handlers may change the fields on e, and
      // the copy-back below returns those changes to the component once RaiseOnMouseUpControl
      // returns.
      __GdViewer_MouseUpControlEvent e = new __GdViewer_MouseUpControlEvent(button, shift, x, y);
      parent.RaiseOnMouseUpControl(parent, e);
      // Copy-back must follow the raise call; moving it earlier would send the component the
      // original values and drop any handler edits.
      button = e.button;
      shift = e.shift;
      x = e.x;
      y = e.y;
    }

    /// <summary> Fires the MouseDownControl event. 
    /// </summary>
    /// <param name="button"> Corresponding field.</param>
    /// <param name="shift"> Corresponding field.</param>
    /// <param name="x"> Corresponding field.</param>
    /// <param name="y"> Corresponding field.</param>
    public virtual void MouseDownControl(ref short button, ref short shift, ref float x, ref float y) {
      // Same by-reference round trip as MouseUpControl: the event object carries the values out,
      // and whatever a handler leaves in its fields is written back.
      __GdViewer_MouseDownControlEvent e = new __GdViewer_MouseDownControlEvent(button, shift, x, y);
      parent.RaiseOnMouseDownControl(parent, e);
      button = e.button;
      shift = e.shift;
      x = e.x;
      y = e.y;
    }

    /// <summary> Fires the DblClickControl event. 
    /// </summary>
    public virtual void DblClickControl() {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnDblClickControl(parent, e);
    }

    /// <summary> Fires the ClickControl event. 
    /// </summary>
    public virtual void ClickControl() {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnClickControl(parent, e);
    }

    /// <summary> Fires the MouseMoveControl event. 
    /// </summary>
    /// <param name="button"> Corresponding field.</param>
    /// <param name="shift"> Corresponding field.</param>
    /// <param name="x"> Corresponding field.</param>
    /// <param name="y"> Corresponding field.</param>
    public virtual void MouseMoveControl(ref short button, ref short shift, ref float x, ref float y) {
      // Mouse moves arrive often, so each call allocates one event object; handler edits to
      // button, shift, x or y are written back to the component after the raise.
      __GdViewer_MouseMoveControlEvent e = new __GdViewer_MouseMoveControlEvent(button, shift, x, y);
      parent.RaiseOnMouseMoveControl(parent, e);
      button = e.button;
      shift = e.shift;
      x = e.x;
      y = e.y;
    }

    /// <summary> Fires the KeyDownControl event. 
    /// </summary>
    /// <param name="keyAscii"> Corresponding field.</param>
    /// <param name="shift"> Corresponding field.</param>
    public virtual void KeyDownControl(ref short keyAscii, ref short shift) {
      // keyAscii and shift are by reference, so a handler can change or clear the key before the
      // component acts on it; the two assignments below carry that result back.
      __GdViewer_KeyDownControlEvent e = new __GdViewer_KeyDownControlEvent(keyAscii, shift);
      parent.RaiseOnKeyDownControl(parent, e);
      keyAscii = e.keyAscii;
      shift = e.shift;
    }

    /// <summary> Fires the KeyUpControl event. 
    /// </summary>
    /// <param name="keyAscii"> Corresponding field.</param>
    /// <param name="shift"> Corresponding field.</param>
    public virtual void KeyUpControl(ref short keyAscii, ref short shift) {
      __GdViewer_KeyUpControlEvent e = new __GdViewer_KeyUpControlEvent(keyAscii, shift);
      parent.RaiseOnKeyUpControl(parent, e);
      keyAscii = e.keyAscii;
      shift = e.shift;
    }

    /// <summary> Fires the KeyPressControl event. 
    /// </summary>
    /// <param name="keyAscii"> Corresponding field.</param>
    public virtual void KeyPressControl(ref short keyAscii) {
      // Only keyAscii round-trips here; whatever value a handler leaves in e.keyAscii is what the
      // component receives.
      __GdViewer_KeyPressControlEvent e = new __GdViewer_KeyPressControlEvent(keyAscii);
      parent.RaiseOnKeyPressControl(parent, e);
      keyAscii = e.keyAscii;
    }

    /// <summary> Fires the Display event. 
    /// </summary>
    public virtual void Display() {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnDisplay(parent, e);
    }

    /// <summary> Fires the PictureChanged event. 
    /// </summary>
    public virtual void PictureChanged() {
      // PictureChanged and PictureChange are separate component callbacks and are raised as
      // separate wrapper events.
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnPictureChanged(parent, e);
    }

    /// <summary> Fires the PictureChange event. 
    /// </summary>
    public virtual void PictureChange() {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnPictureChange(parent, e);
    }

    /// <summary> Fires the FilesDrop event. 
    /// </summary>
    /// <param name="sFilesPath"> Corresponding field.</param>
    /// <param name="nFilesCount"> Corresponding field.</param>
    public virtual void FilesDrop(ref System.Array sFilesPath, int nFilesCount) {
      // Only the array reference is copied back; nFilesCount is passed by value, so a handler that
      // swaps in a different array cannot report a new count to the component.
      __GdViewer_FilesDropEvent e = new __GdViewer_FilesDropEvent(sFilesPath, nFilesCount);
      parent.RaiseOnFilesDrop(parent, e);
      // If a handler assigns a new array, the component receives that array instead of the one it
      // passed in; a null assigned here is passed back unchanged.
      sFilesPath = e.sFilesPath;
    }

    /// <summary> Fires the FileDrop event. 
    /// </summary>
    /// <param name="sFilePath"> Corresponding field.</param>
    public virtual void FileDrop(string sFilePath) {
      // sFilePath is passed by value, so changes a handler makes to e.sFilePath do not reach the
      // component.
      __GdViewer_FileDropEvent e = new __GdViewer_FileDropEvent(sFilePath);
      parent.RaiseOnFileDrop(parent, e);
    }

    /// <summary> Fires the PageChange event. 
    /// </summary>
    public virtual void PageChange() {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnPageChange(parent, e);
    }

    /// <summary> Fires the Rotation event. 
    /// </summary>
    /// <param name="nRotation"> Corresponding field.</param>
    public virtual void Rotation(GdPicturePro5.RotateFlipType nRotation) {
      // nRotation is passed by value; the event is notification only and a handler cannot alter
      // the rotation the component applies.
      __GdViewer_RotationEvent e = new __GdViewer_RotationEvent(nRotation);
      parent.RaiseOnRotation(parent, e);
    }

    /// <summary> Fires the ScrollControl event. 
    /// </summary>
    public virtual void ScrollControl() {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnScrollControl(parent, e);
    }

    /// <summary> Fires the ZoomChange event. 
    /// </summary>
    public virtual void ZoomChange() {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnZoomChange(parent, e);
    }

    /// <summary> Fires the DataReceived event. 
    /// </summary>
    /// <param name="nPercentProgress"> Corresponding field.</param>
    /// <param name="nLeftToTransfer"> Corresponding field.</param>
    /// <param name="nTotalLength"> Corresponding field.</param>
    public virtual void DataReceived(int nPercentProgress, int nLeftToTransfer, int nTotalLength) {
      // All three values are by value, so this event only reports progress; edits to the event
      // fields are not returned.
      __GdViewer_DataReceivedEvent e = new __GdViewer_DataReceivedEvent(nPercentProgress, nLeftToTransfer, nTotalLength);
      parent.RaiseOnDataReceived(parent, e);
    }
  }
}
