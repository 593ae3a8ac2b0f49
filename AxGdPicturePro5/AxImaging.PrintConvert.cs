namespace AxGdPicturePro5
{
    using System;
    using System.Windows.Forms;
    using System.Drawing;
    
    
    public partial class AxImaging : AxHost
    {

        /// <summary>
        /// RotateAnglePreserveDimentions
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus RotateAnglePreserveDimentions(float nAngle)
        {
            // Every wrapper here checks ocx first because the control's interface is only
            // reachable once the ActiveX control has been attached; calling through a null ocx
            // would surface as a NullReferenceException instead of this clearer state error.
            if ((this.ocx == null))
            {
                // The string passed here must match the wrapper's own name, since it is what the
                // exception reports as the failed call; keep it in step if a method is renamed or
                // copied.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RotateAnglePreserveDimentions", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The status from the control is returned unchanged, so callers must check it
            // themselves; this wrapper never throws for a failed rotation, only for an unloaded
            // control.
            return this.ocx.RotateAnglePreserveDimentions(nAngle);
        }
        
        /// <summary>
        /// Rotate Rotates an image
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus Rotate(GdPicturePro5.RotateFlipType nRotation)
        {
            // Same loaded-control guard as every other wrapper; nothing is forwarded when ocx is
            // null.
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Rotate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The flip or rotation kind is passed through as the control's own enum, with no range
            // check in this layer.
            return this.ocx.Rotate(nRotation);
        }
        
        /// <summary>
        /// PrintGetMargins Gets the left and top printer margins used by methods.
        /// </summary>
        public virtual void PrintGetMargins(ref float nLeftMargin, ref float nTopMargin)
        {
            // Both arguments are passed by reference and are written by the control, so whatever
            // the caller puts in them before the call is overwritten rather than read.
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetMargins", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Left and top come back together in one call, so they always describe the same
            // printer state.
            this.ocx.PrintGetMargins(ref nLeftMargin, ref nTopMargin);
        }
        
        /// <summary>
        /// PrintGetPaperSize method returns the type of paper (A4, Letter and so on...) currently selected.
        /// </summary>
        public virtual int PrintGetPaperSize()
        {
            // Methods are virtual so a derived host can intercept a call, but an override that
            // skips this guard must handle the unloaded case itself.
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetPaperSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The paper type comes back as a plain int rather than an enum, so callers compare it
            // against the control's constants themselves.
            return this.ocx.PrintGetPaperSize();
        }
        
        /// <summary>
        /// PrintSetAutoRotation method sets up the SDK print engine in order to rotate
        /// the image at printing time. If the image is rotated in order to fit
        /// the printed page.
        /// </summary>
        public virtual void PrintSetAutoRotation(bool bAutoRotation)
        {
            if ((this.ocx == null))
            {
                // Like every setter here, this throws instead of silently ignoring the setting
                // when the control is not loaded, so print settings are never lost without notice.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetAutoRotation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The flag is stored in the control's print engine and affects later print calls, not
            // any print already made.
            this.ocx.PrintSetAutoRotation(bAutoRotation);
        }
        
        /// <summary>
        /// PrintSetImageAlignment method controls how the image will be aligned
        /// on the printed page.
        /// </summary>
        public virtual void PrintSetImageAlignment(int nImageAlignment)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetImageAlignment", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The alignment value is forwarded as a raw int; no validation happens in this
            // wrapper, so an out-of-range value reaches the control as is.
            this.ocx.PrintSetImageAlignment(nImageAlignment);
        }
        
        /// <summary>
        /// PrintGetImageAlignment returns the current image alignment set with PrintSetImageAlignment.
        /// </summary>
        public virtual int PrintGetImageAlignment()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetImageAlignment", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Returns whatever PrintSetImageAlignment last stored in the control, so it reflects
            // the control's state rather than any value cached in this class.
            return this.ocx.PrintGetImageAlignment();
        }
        
        /// <summary>
        /// PrintGetPaperWidth returns the width of the paper before printing
        /// (in 1/100th of inch).
        /// </summary>
        public virtual float PrintGetPaperWidth()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetPaperWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // With the unit stated in the summary, Letter paper at 8.5 inches wide reads as 850
            // and A4 at about 8.27 inches reads as roughly 827.
            return this.ocx.PrintGetPaperWidth();
        }
        
        /// <summary>
        /// PrintGetPaperHeight method returns the height of the paper before printing
        /// (in 1/100th of inch).
        /// </summary>
        public virtual float PrintGetPaperHeight()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetPaperHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // In the same 1/100 inch unit, an 11 inch page reads as 1100.
            return this.ocx.PrintGetPaperHeight();
        }
        
        /// <summary>
        /// PrintSetUserPaperSize method controls the paper size with user custom paper dimensions.
        /// </summary>
        public virtual void PrintSetUserPaperSize(float nPaperWidth, float nPaperHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetUserPaperSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Width comes before height here; swapping them gives a page of the transposed size
            // rather than an error.
            this.ocx.PrintSetUserPaperSize(nPaperWidth, nPaperHeight);
        }
        
        /// <summary>
        /// PrintSetStdPaperSize method controls the paper size.
        /// </summary>
        public virtual void PrintSetStdPaperSize(int nPaperSize)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetStdPaperSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The standard size is a raw int code, so the value must be one the control accepts;
            // this layer does not check it.
            this.ocx.PrintSetStdPaperSize(nPaperSize);
        }
        
        /// <summary>
        /// PrintImageBySize2Printer method prints the page using print parameters without showing any
        /// print dialog.
        /// </summary>
        public virtual bool PrintImageBySize2Printer(string sPrinterName, float nDstLeft, float nDstTop, float nWidth, float nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintImageBySize2Printer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Unlike PrintImageBySize, this overload names the printer directly and reports
            // success as a bool, so a false result must be handled by the caller.
            return this.ocx.PrintImageBySize2Printer(sPrinterName, nDstLeft, nDstTop, nWidth, nHeight);
        }
        
        /// <summary>
        /// PrintImageBySize method prints the page using print parameters without showing any
        /// print dialog.
        /// </summary>
        public virtual void PrintImageBySize(float nDstLeft, float nDstTop, float nWidth, float nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintImageBySize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This form returns nothing, so a failed print cannot be detected from this call
            // alone; PrintGetStat reads the printer status afterwards.
            this.ocx.PrintImageBySize(nDstLeft, nDstTop, nWidth, nHeight);
        }

        
        /// <summary>
        /// PrintSetActivePrinter method sets the active printer.
        /// </summary>
        public virtual bool PrintSetActivePrinter(string sPrinterName)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetActivePrinter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The bool result tells whether the printer name was accepted; later print calls use
            // whichever printer is active, so a false here means they go elsewhere.
            return this.ocx.PrintSetActivePrinter(sPrinterName);
        }
        
        /// <summary>
        /// PrintImage2Printer function prints the page using print settings that can be set with PrintSetPaperBin,
        /// PrintSetColorMode, PrintSetQuality, PrintSetCopies, PrintSetDuplexMode, PrintSetOrientation, PrintSetUserPaperSize,
        /// PrintSetImageAlignment and PrintSetAlignment functions without displaying the printer properties dialog.
        /// </summary>
        public virtual bool PrintImage2Printer(string sPrinterName)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintImage2Printer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // All the settings listed in the summary must be applied before this call, because it
            // prints immediately with whatever the control holds at that moment.
            return this.ocx.PrintImage2Printer(sPrinterName);
        }
        
        /// <summary>
        /// PrintImageFit method prints the page using the active printer. During PrintImageFit method call a
        /// print dialog will be displayed. After that the image will be printed respecting
        /// the print parameters.
        /// </summary>
        public virtual void PrintImageFit()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintImageFit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This call shows a dialog, so it must run on the UI thread that owns the control, as
            // any AxHost call does.
            this.ocx.PrintImageFit();
        }
        
        /// <summary>
        /// PrintImage method prints the page using the active printer. During PrintImage method call a
        /// print dialog will be displayed. After that the image will be printed respecting
        /// the print parameters.
        /// </summary>
        public virtual void PrintImage()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintImage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // No result is returned, so cancelling the dialog and printing look the same to the
            // caller.
            this.ocx.PrintImage();
        }
        
        /// <summary>
        /// PrintImageDialogBySize method works exactly like PrintImageDialogFit except the image is resized
        /// to the size passed as arguments to this function (nWidth and nHeight).
        /// </summary>
        public virtual bool PrintImageDialogBySize(float nDstLeft, float nDstTop, float nWidth, float nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintImageDialogBySize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The bool result lets the caller tell a completed print from one that did not go
            // ahead.
            return this.ocx.PrintImageDialogBySize(nDstLeft, nDstTop, nWidth, nHeight);
        }
        
        /// <summary>
        /// PrintImageDialogFit method prints the page using the active printer. During PrintImageDialogFit method call a
        /// print dialog will be displayed. After that the image will be printed respecting
        /// the print parameters.
        /// </summary>
        public virtual bool PrintImageDialogFit()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintImageDialogFit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Same dialog flow as PrintImageFit, but with a bool result the caller can test.
            return this.ocx.PrintImageDialogFit();
        }
        
        /// <summary>
        /// PrintImageDialog method prints the page using the active printer. During PrintImageDialog method call a
        /// print dialog will be displayed. After that the image will be printed respecting
        /// the print parameters.
        /// </summary>
        public virtual bool PrintImageDialog()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintImageDialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Returns a bool, unlike PrintImage, which prints the same way but reports nothing.
            return this.ocx.PrintImageDialog();
        }

        /// <summary>
        /// PrintGetPrinterName functions returns the printer corresponding to the given index.
        /// </summary>
        public virtual string PrintGetPrinterName(int nPrinterNo)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetPrinterName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The index should fall between zero or one and PrintGetPrintersCount, following the
            // control's own numbering; this wrapper forwards any value without checking.
            return this.ocx.PrintGetPrinterName(nPrinterNo);
        }
        
        /// <summary>
        /// PrintGetPrintersCount method returns the number of printer(s) found in the current
        /// system.
        /// </summary>
        public virtual int PrintGetPrintersCount()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetPrintersCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The count is read from the control on each call, so it can change between calls if
            // printers are added or removed.
            return this.ocx.PrintGetPrintersCount();
        }
        
        /// <summary>
        /// PrintGetActivePrinter method returns the active printer.
        /// </summary>
        public virtual string PrintGetActivePrinter()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetActivePrinter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The name returned can be passed back to PrintSetActivePrinter or to the printer-name
            // overloads.
            return this.ocx.PrintGetActivePrinter();
        }

        /// <summary>
        /// PrintSetOrientation function sets the orientation (Portrait or Landscape) of the page to be printed.
        /// </summary>
        public virtual void PrintSetOrientation(short nOrientation)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetOrientation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Orientation is a short here while other print settings are ints; the type follows
            // the control's interface and must not be widened without matching it.
            this.ocx.PrintSetOrientation(nOrientation);
        }
        
        /// <summary>
        /// PrintGetDuplexMode method returns one of those const value :
        /// print_dmDuplex = printing on both sides of a sheet.
        /// print_dmHorizontal = printing on both sides of a sheet, with the sheet flipped horizontally.
        /// print_dmVertical = printing on both sides of a sheet, with the sheet flipped vertically.
        /// </summary>
        public virtual int PrintGetDuplexMode()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetDuplexMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The returned int is one of the duplex constants named in the summary.
            return this.ocx.PrintGetDuplexMode();
        }
        
        /// <summary>
        /// PrintSetDuplexMode method sets the duplex mode depending of the parameter nDuplexMode :
        /// print_dmDuplex = printing on both side of a sheet.
        /// print_dmHorizontal = printing on both sides of a sheet, with the sheet flipped horizontally.
        /// print_dmVertical = printing on both sides of a sheet, with the sheet flipped vertically.
        /// </summary>
        public virtual void PrintSetDuplexMode(int nDuplexMode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetDuplexMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The mode is stored in the control and applies to later print calls only.
            this.ocx.PrintSetDuplexMode(nDuplexMode);
        }
        
        /// <summary>
        /// PrintGetCopies method returns the number of print copies to do.
        /// </summary>
        public virtual int PrintGetCopies()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetCopies", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Reads back the value last stored by PrintSetCopies or the control's default.
            return this.ocx.PrintGetCopies();
        }
        
        /// <summary>
        /// PrintSetCopies method sets the number of print copies to do.
        /// </summary>
        public virtual void PrintSetCopies(int nCopies)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetCopies", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Zero or negative copy counts are forwarded unchanged; this layer does not reject
            // them.
            this.ocx.PrintSetCopies(nCopies);
        }

        /// <summary>
        /// PrintSetQuality method sets the printing quality for print operation.
        /// </summary>
        public virtual void PrintSetQuality(GdPicturePro5.PrintQuality nQuality)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetQuality", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Quality is passed as the control's PrintQuality enum, so only its defined values are
            // meant here.
            this.ocx.PrintSetQuality(nQuality);
        }

        /// <summary>
        /// PrintGetStat method returns the current printer status.
        /// </summary>
        public virtual GdPicturePro5.PrinterStatus PrintGetStat()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetStat", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Useful after calls that return nothing, such as PrintImage, to learn how the printer
            // fared.
            return this.ocx.PrintGetStat();
        }

        /// <summary>
        /// PrintGetQuality method returns the printing quality mode which is currently set.
        /// </summary>
        public virtual GdPicturePro5.PrintQuality PrintGetQuality()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetQuality", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Returns the same enum PrintSetQuality takes, so a value read here can be stored back
            // unchanged.
            return this.ocx.PrintGetQuality();
        }
        
        /// <summary>
        /// PrintSetFromToPage method sets the page range (from page - to page) to print.
        /// </summary>
        public virtual void PrintSetFromToPage(int nFrom, int nTo)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetFromToPage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // From comes before to; a range where from exceeds to reaches the control as given.
            this.ocx.PrintSetFromToPage(nFrom, nTo);
        }
        
        /// <summary>
        /// PrintSetColorMode method sets color (print_cmColor) or black and white (print_cmMonochrome) printing mode.
        /// </summary>
        public virtual void PrintSetColorMode(int nColorMode)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetColorMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The mode is an int code such as the colour or monochrome constants named above.
            this.ocx.PrintSetColorMode(nColorMode);
        }
        
        /// <summary>
        /// PrintGetPaperBin function gets the printer paper bin.
        /// </summary>
        public virtual int PrintGetPaperBin()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetPaperBin", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Bin numbers are printer specific, so a value read on one printer may mean nothing on
            // another.
            return this.ocx.PrintGetPaperBin();
        }
        
        /// <summary>
        /// PrintSetPaperBin function sets the printer paper bin.
        /// </summary>
        public virtual bool PrintSetPaperBin(int nPaperBin)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetPaperBin", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // A false result means the bin was not accepted and the earlier bin stays in use.
            return this.ocx.PrintSetPaperBin(nPaperBin);
        }
        
        /// <summary>
        /// PrintSetDocumentName method sets the name of the printed document.
        /// </summary>
        public virtual void PrintSetDocumentName(string sDocumentName)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintSetDocumentName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The name is forwarded as given, including null or empty strings.
            this.ocx.PrintSetDocumentName(sDocumentName);
        }
        
        /// <summary>
        /// PrintGetDocumentName method gets the name of the printed document.
        /// </summary>
        public virtual string PrintGetDocumentName()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetDocumentName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Returns the name last set, as held by the control.
            return this.ocx.PrintGetDocumentName();
        }
        
        /// <summary>
        /// PrintGetColorMode method returns the color mode which is currently set.
        /// </summary>
        public virtual int PrintGetColorMode()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PrintGetColorMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Pairs with PrintSetColorMode and returns the same int codes.
            return this.ocx.PrintGetColorMode();
        }

        /// <summary>
        /// PixelSetColor method changes the color of a pixel (at nDstLeft and nDstTop positions).
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus PixelSetColor(int nDstLeft, int nDstTop, int nARGBColor)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PixelSetColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Coordinates here are left then top, while the array methods below take top before
            // left; mixing the orders writes to the transposed position. An ARGB int is
            // 0xAARRGGBB, so opaque red 0xFFFF0000 is -65536 as an int because its alpha byte sets
            // the sign bit.
            return this.ocx.PixelSetColor(nDstLeft, nDstTop, nARGBColor);
        }
        
        /// <summary>
        /// PixelGetColor method reads the ARGB value of a pixel (at nSrcLeft and nSrcTop positions).
        /// </summary>
        public virtual int PixelGetColor(int nSrcLeft, int nSrcTop)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PixelGetColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The result is a packed ARGB int; opaque colours come back negative, so test them
            // with masks, not comparisons such as > 0.
            return this.ocx.PixelGetColor(nSrcLeft, nSrcTop);
        }
        
        /// <summary>
        /// SetPixelArrayBytesRGB method changes the pixel matrix as a byte array.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SetPixelArrayBytesRGB(ref System.Array arPixels, int nDstTop, int nDstLeft, int nWidth, int nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPixelArrayBytesRGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Note the order: top before left, then width and height. The array is passed by
            // reference, so the control may replace the caller's array object as well as read it.
            return this.ocx.SetPixelArrayBytesRGB(ref arPixels, nDstTop, nDstLeft, nWidth, nHeight);
        }
        
        /// <summary>
        /// SetPixelArrayBytesARGB method changes the pixel matrix as a byte array.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SetPixelArrayBytesARGB(ref System.Array arPixels, int nDstTop, int nDstLeft, int nWidth, int nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPixelArrayBytesARGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Same order and by-reference array as the RGB form, but each pixel also carries an
            // alpha component.
            return this.ocx.SetPixelArrayBytesARGB(ref arPixels, nDstTop, nDstLeft, nWidth, nHeight);
        }
        
        /// <summary>
        /// SetPixelArray method changes the pixel matrix.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SetPixelArray(ref System.Array arPixels, int nDstTop, int nDstLeft, int nWidth, int nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPixelArray", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Same top-before-left order as the other array methods.
            return this.ocx.SetPixelArray(ref arPixels, nDstTop, nDstLeft, nWidth, nHeight);
        }
        
        /// <summary>
        /// SetPixelArrayARGB method changes the pixel matrix as a 2D array of integer.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus SetPixelArrayARGB(ref System.Array arPixels, int nDstTop, int nDstLeft, int nWidth, int nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPixelArrayARGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Here the array holds one packed ARGB int per pixel in two dimensions rather than
            // loose bytes.
            return this.ocx.SetPixelArrayARGB(ref arPixels, nDstTop, nDstLeft, nWidth, nHeight);
        }
        
        /// <summary>
        /// GetPixelArrayARGB method returns a 2D Array of integer (ARGB colors).
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus GetPixelArrayARGB(ref System.Array arPixels, int nSrcTop, int nSrcLeft, int nWidth, int nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPixelArrayARGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The array is by reference so the control can hand back a filled or newly allocated
            // array; read it after the call, not a copy taken before.
            return this.ocx.GetPixelArrayARGB(ref arPixels, nSrcTop, nSrcLeft, nWidth, nHeight);
        }
        
        /// <summary>
        /// GetPixelArrayBytesRGB method returns a 1D Array of bytes.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus GetPixelArrayBytesRGB(ref System.Array arPixels, int nSrcTop, int nSrcLeft, int nWidth, int nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPixelArrayBytesRGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Source region is given as top, left, width, height; the array is filled through the
            // reference.
            return this.ocx.GetPixelArrayBytesRGB(ref arPixels, nSrcTop, nSrcLeft, nWidth, nHeight);
        }
        
        /// <summary>
        /// GetPixelArrayBytesARGB method returns a 1D Array of bytes.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus GetPixelArrayBytesARGB(ref System.Array arPixels, int nSrcTop, int nSrcLeft, int nWidth, int nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPixelArrayBytesARGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Returns bytes with alpha as well as colour for each pixel of the region.
            return this.ocx.GetPixelArrayBytesARGB(ref arPixels, nSrcTop, nSrcLeft, nWidth, nHeight);
        }
        
        /// <summary>
        /// GetPixelArray1D method returns a 1D array of integer.
        /// 
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus GetPixelArray1D(ref System.Array arPixels, int nSrcTop, int nSrcLeft, int nWidth, int nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPixelArray1D", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Same region order as the other getters; the result is flat, one integer per pixel.
            return this.ocx.GetPixelArray1D(ref arPixels, nSrcTop, nSrcLeft, nWidth, nHeight);
        }
        
        /// <summary>
        /// GetPixelArray2D method returns a 2D Array of integer.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus GetPixelArray2D(ref System.Array arPixels, int nSrcTop, int nSrcLeft, int nWidth, int nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPixelArray2D", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The two-dimensional counterpart of GetPixelArray1D for the same region arguments.
            return this.ocx.GetPixelArray2D(ref arPixels, nSrcTop, nSrcLeft, nWidth, nHeight);
        }

        /// <summary>
        /// Converts the image to 64BPP ARGB.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo64BppARGB()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo64BppARGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // 64 bits per pixel is 16 bits for each of alpha, red, green and blue.
            return this.ocx.ConvertTo64BppARGB();
        }
        
        /// <summary>
        /// Converts the image to 48BPP RGB.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo48BppRGB()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo48BppRGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // 48 bits per pixel is 16 bits for each of red, green and blue, with no alpha.
            return this.ocx.ConvertTo48BppRGB();
        }
        
        /// <summary>
        /// Converts the image to 32BPP RGB.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo32BppRGB()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo32BppRGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // 32 bits per pixel with 8 bits each for red, green and blue; the fourth byte carries
            // no alpha.
            return this.ocx.ConvertTo32BppRGB();
        }
        
        /// <summary>
        /// Converts the image to 32BPP ARGB.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo32BppARGB()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo32BppARGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // 8 bits each for alpha, red, green and blue.
            return this.ocx.ConvertTo32BppARGB();
        }
        
        /// <summary>
        /// Converts the image to 24BPP RGB.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo24BppRGB()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo24BppRGB", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // 8 bits each for red, green and blue, so any alpha is dropped.
            return this.ocx.ConvertTo24BppRGB();
        }
        
        /// <summary>
        /// Converts the image to 16BPP RGB565.
        /// 
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo16BppRGB565()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo16BppRGB565", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // RGB565 packs 5 bits red, 6 green and 5 blue into 16 bits, so red and blue keep 32
            // levels and green 64.
            return this.ocx.ConvertTo16BppRGB565();
        }
        
        /// <summary>
        /// Converts the image to 16BPP RGB555.
        /// 
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo16BppRGB555()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo16BppRGB555", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // RGB555 uses 5 bits per channel, 15 in all, leaving one bit of the 16 unused; each
            // channel keeps 32 levels.
            return this.ocx.ConvertTo16BppRGB555();
        }
        
        /// <summary>
        /// Converts the image to 8BPP Indexed Palette Size. The palette size in entries is given in parameter.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus Quantize8Bpp(int nColors)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Quantize8Bpp", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // An 8 bit index can address at most 256 palette entries, so nColors above 256 cannot
            // all be used.
            return this.ocx.Quantize8Bpp(nColors);
        }
        
        /// <summary>
        /// Converts the image to 8BPP Indexed (256 Colors) using Quantization.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo8BppQ()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo8BppQ", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The fixed 256 colour form of Quantize8Bpp.
            return this.ocx.ConvertTo8BppQ();
        }
        
        /// <summary>
        /// Converts the image to 8BPP Indexed 216 Web Palette.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo8Bpp216()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo8Bpp216", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // A 216 colour palette leaves 40 of the 256 entries an 8 bit index can address.
            return this.ocx.ConvertTo8Bpp216();
        }
        
        /// <summary>
        /// Converts the image to 8BPP Indexed Grayscale.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo8BppGrayScaleAdv()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo8BppGrayScaleAdv", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ConvertTo8BppGrayScaleAdv();
        }
        
        /// <summary>
        /// Converts the image to 8BPP Indexed Grayscale.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo8BppGrayScale()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo8BppGrayScale", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This and ConvertTo8BppGrayScaleAdv share the same summary but call different control
            // methods; their results are not interchangeable.
            return this.ocx.ConvertTo8BppGrayScale();
        }
        
        /// <summary>
        /// Converts a Black and White image to a grayscale one with default soften value (100) to avoid noise visibility.
        /// 
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertBitonalToGrayScale()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertBitonalToGrayScale", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This overload fixes the soften value at 100; call the other overload with 0 to skip
            // smoothing.
            return this.ocx.ConvertBitonalToGrayScale(100);
        }
        
        /// <summary>
        /// Converts a Black and White image to a grayscale one using soften value. Value 0 means no noise smoothing.
        /// 
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertBitonalToGrayScale(int nSoftenValue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertBitonalToGrayScale", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The soften value is forwarded as given; 0 disables smoothing as the summary states.
            return this.ocx.ConvertBitonalToGrayScale(nSoftenValue);
        }
        
        /// <summary>
        /// Converts the image to 4BPP Indexed with 15 colors and a White background.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo4BppQ()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo4BppQ", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Fifteen colours plus the white background fill all 16 entries a 4 bit index can
            // address.
            return this.ocx.ConvertTo4BppQ();
        }
        
        /// <summary>
        /// Converts the image to 4BPP Indexed Palette.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo4BppPal(ref System.Array nARGBColorsArray)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo4BppPal", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // A 4 bit index addresses at most 16 entries, so the colour array should hold no more
            // than 16 ARGB ints; it is passed by reference and may be changed by the control.
            return this.ocx.ConvertTo4BppPal(ref nARGBColorsArray);
        }
        
        /// <summary>
        /// Converts the image to 4BPP Indexed (16 Colors).
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo4Bpp16()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo4Bpp16", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // 16 colours is the full range of a 4 bit index.
            return this.ocx.ConvertTo4Bpp16();
        }
        
        /// <summary>
        /// Converts the image to 4BPP Indexed
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo4Bpp()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo4Bpp", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.ConvertTo4Bpp();
        }
        
        /// <summary>
        /// Converts the image to 1BPP Indexed with a basic threshold dithering.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo1BppFast()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo1BppFast", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // A single threshold is faster than error diffusion but keeps less tone detail.
            return this.ocx.ConvertTo1BppFast();
        }
        
        /// <summary>
        /// Converts the image to 1BPP Indexed with thresholded error diffusion dithering.
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertTo1Bpp()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertTo1Bpp", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Error diffusion spreads each pixel's rounding error to its neighbours, keeping more
            // apparent shading than ConvertTo1BppFast.
            return this.ocx.ConvertTo1Bpp();
        }
        
        /// <summary>
        /// Converts the Image to a lowest Bit per Pixel Format.
        /// (keeping components)
        /// </summary>
        public virtual GdPicturePro5.GdPictureStatus ConvertToPixelFormatCR(int nPixelDepth)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConvertToPixelFormatCR", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The depth is passed in bits per pixel, such as 1, 4 or 8; this wrapper does not
            // check it.
            return this.ocx.ConvertToPixelFormatCR(nPixelDepth);
        }

        /// <summary>
        /// PdfSetWordSpacing method sets PDF Word Spacing.
        /// </summary>
        public virtual void PdfSetWordSpacing(float nWordSpacing)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfSetWordSpacing", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Affects PDF text written after this call, not text already placed.
            this.ocx.PdfSetWordSpacing(nWordSpacing);
        }
        
        /// <summary>
        /// PdfSetTextHorizontalScaling method sets PDF Text Horizontal Scaling.
        /// </summary>
        public virtual void PdfSetTextHorizontalScaling(float nTextHScaling)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfSetTextHorizontalScaling", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The scaling value is forwarded as a float without range checks.
            this.ocx.PdfSetTextHorizontalScaling(nTextHScaling);
        }
        
        /// <summary>
        /// PdfSetTextColor method sets PDF Text Color.
        /// </summary>
        public virtual void PdfSetTextColor(int nRGBColor)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfSetTextColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This takes an RGB int, unlike the pixel methods, which take ARGB.
            this.ocx.PdfSetTextColor(nRGBColor);
        }
        
        /// <summary>
        /// PdfGetPageMargin method returns the current value of the PDF page margin.
        /// </summary>
        public virtual float PdfGetPageMargin()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfGetPageMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The margin is in the current PDF measurement unit.
            return this.ocx.PdfGetPageMargin();
        }
        
        /// <summary>
        /// PdfSetPageMargin method change the default page margin (10 pixels on top, left, bottom and right).
        /// </summary>
        public virtual void PdfSetPageMargin(float nMargin)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfSetPageMargin", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Applies to the top, left, bottom and right margins together.
            this.ocx.PdfSetPageMargin(nMargin);
        }
        
        /// <summary>
        /// PdfSetPageDimensions method change the page dimensions used by the SDK to create PDF files. Please note that this
        /// dimensions depends on the current Unit Measurement selected passed with PdfSetMeasurementUnits.
        /// </summary>
        public virtual void PdfSetPageDimensions(float nWidth, float nHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfSetPageDimensions", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Call PdfSetMeasurementUnits first; the same numbers mean different sizes in other
            // units. Letter in points is 8.5 x 72 = 612 wide and 11 x 72 = 792 high, while A4 in
            // millimetres is 210 by 297.
            this.ocx.PdfSetPageDimensions(nWidth, nHeight);
        }

        /// <summary>
        /// PdfGetPageOrientation method returns the page orientation to be used with either The Add method of the Manager object
        /// or the image.SaveAsPDF.
        /// </summary>
        public virtual int PdfGetPageOrientation()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfGetPageOrientation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Returns the int code set by PdfSetPageOrientation.
            return this.ocx.PdfGetPageOrientation();
        }

        /// <summary>
        /// PdfSetPageOrientation method sets the page orientation to be used with the either The Add method of the Manager object
        /// or the image.SaveAsPDF.
        /// </summary>
        public virtual void PdfSetPageOrientation(int nOrientation)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfSetPageOrientation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Set this before the PDF is written, since the page is laid out with the value
            // current at that time.
            this.ocx.PdfSetPageOrientation(nOrientation);
        }
        
        /// <summary>
        /// PdfSetMeasurementUnits method changes the page size unit measurement of PDF file. If setting to points,
        /// a point is a 1/72 inch. If setting to millimeters they are the real millimeters.
        /// </summary>
        public virtual void PdfSetMeasurementUnits(int nUnitValue)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfSetMeasurementUnits", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Changing units does not convert values already set; margins and dimensions must be
            // set again in the new unit.
            this.ocx.PdfSetMeasurementUnits(nUnitValue);
        }
        
        /// <summary>
        /// PdfGetCompressionLevel method returns the current PDF comprssion level.
        /// </summary>
        public virtual int PdfGetCompressionLevel()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfGetCompressionLevel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Reads the level set by PdfSetCompressionLevel, or the control's default.
            return this.ocx.PdfGetCompressionLevel();
        }
        
        /// <summary>
        /// PdfSetCompressionLevel method changes the default PDF Compression Level.
        /// </summary>
        public virtual void PdfSetCompressionLevel(int nLevel)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfSetCompressionLevel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The level is forwarded without range checks and applies to PDFs saved afterwards.
            this.ocx.PdfSetCompressionLevel(nLevel);
        }
        
        /// <summary>
        /// PdfSetCharSpacing method sets space between characters when you use PDF text methods.
        /// </summary>
        public virtual void PdfSetCharSpacing(float nCharSpacing)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfSetCharSpacing", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Applies to PDF text written after this call, alongside word spacing and horizontal
            // scaling.
            this.ocx.PdfSetCharSpacing(nCharSpacing);
        }
        
        /// <summary>
        /// PdfSavePdf method saves PDF generated with AddPage method calls.
        /// </summary>
        public virtual void PdfSavePdf()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PdfSavePdf", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Writes out the pages added so far, so all PDF settings above must be in place before
            // this call; it returns nothing, so a failed save is not reported here.
            this.ocx.PdfSavePdf();
        }
    }
}
