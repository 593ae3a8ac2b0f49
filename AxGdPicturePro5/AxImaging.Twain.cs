/*
 * Forwards TWAIN scanning calls and two EXIF tag setters from this hosted-control wrapper to the
 * COM object held in ocx. Every method first checks that ocx is non-null; if it is null, the
 * method throws AxHost.InvalidActiveXStateException with its own name and MethodInvoke. Callers
 * therefore get a control-state error instead of a NullReferenceException. Arguments, ref values
 * and results pass through unchanged, and the wrapper adds no validation, caching or state of its
 * own. Overloads without a window-handle argument pass 0 to the underlying call. The one-argument
 * TwainPdfStart reaches its target through reflection, so its four omitted arguments arrive as
 * Type.Missing.
 */
using System;
using System.Windows.Forms;

namespace AxGdPicturePro5
{
	public partial class AxImaging : AxHost
	{
		#region dynamic TwainGetCapRangeNumeric

		/// <summary>
		/// The control writes the capability's range into the three ref doubles. C# requires ref
		/// arguments to be definitely assigned, so callers must initialise all three, for example
		/// to 0, before calling. The bool result is returned untouched.
		/// </summary>
		public virtual bool TwainGetCapRangeNumeric(GdPicturePro5.TwainCapabilities nCap, ref double nMinValue, ref double nMaxValue, ref double nStepValue)
		{
			// The guard runs before any use of ocx, so a call made while no control object is held
			// fails with an exception naming this method instead of a null dereference. Every
			// method below repeats this same check with its own name.
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCapRangeNumeric", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			// The ref arguments go straight through, so whatever the control stores lands directly
			// in the caller's variables; nothing is copied or kept here.
			return ocx.TwainGetCapRangeNumeric(nCap, ref nMinValue, ref nMaxValue, ref nStepValue);
		}
		#endregion

		#region dynamic TwainGetCapCurrentNumeric

		/// <summary>
		/// The reader gets a double back, but TwainSetCapCurrentNumeric takes an int. A fractional
		/// value read here, such as 1.5, cannot be written back through that setter unchanged.
		/// </summary>
		public virtual bool TwainGetCapCurrentNumeric(GdPicturePro5.TwainCapabilities nCap, ref double nCurrentValue)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCapCurrentNumeric", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCapCurrentNumeric(nCap, ref nCurrentValue);
		}
		#endregion

		#region dynamic TwainGetSourceName

		/// <summary>
		/// nSourceNo is not checked against TwainGetSourceCount here, so the control alone decides
		/// what an out-of-range index returns.
		/// </summary>
		public virtual string TwainGetSourceName(int nSourceNo)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetSourceName", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetSourceName(nSourceNo);
		}
		#endregion

		#region dynamic TwainGetSourceCount

		/// <summary>
		/// To list sources, call this once and then call TwainGetSourceName for each index the
		/// control accepts. Nothing here caches the count, so each call asks the control again.
		/// </summary>
		public virtual int TwainGetSourceCount()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetSourceCount", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetSourceCount();
		}
		#endregion

		#region dynamic TwainGetPhysicalWidth

		/// <summary>
		/// Returned as the control reports it; no unit conversion or rounding happens in this
		/// wrapper, and the same holds for the height reader below.
		/// </summary>
		public virtual double TwainGetPhysicalWidth()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetPhysicalWidth", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetPhysicalWidth();
		}
		#endregion

		#region dynamic TwainGetPhysicalHeight

		public virtual double TwainGetPhysicalHeight()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetPhysicalHeight", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetPhysicalHeight();
		}
		#endregion

		#region dynamic TwainGetCapCurrentString

		/// <summary>
		/// As with the numeric reader, the ref string must be assigned before the call. The control
		/// may replace it, so read sCurrentValue after the call returns.
		/// </summary>
		public virtual bool TwainGetCapCurrentString(GdPicturePro5.TwainCapabilities nCap, ref string sCurrentValue)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCapCurrentString", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCapCurrentString(nCap, ref sCurrentValue);
		}
		#endregion

		#region dynamic TwainGetAvailablePaperSizeNo

		/// <summary>
		/// This index lookup, the count just below and the array form after it expose the same list
		/// three ways; none of them checks bounds in this wrapper.
		/// </summary>
		public virtual int TwainGetAvailablePaperSizeNo(int nNumber)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailablePaperSizeNo", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailablePaperSizeNo(nNumber);
		}
		#endregion

		#region dynamic TwainGetAvailablePaperSizeCount

		public virtual int TwainGetAvailablePaperSizeCount()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailablePaperSizeCount", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailablePaperSizeCount();
		}
		#endregion

		#region dynamic TwainGetAvailablePaperSize

		/// <summary>
		/// arValues is passed by ref, so the control may hand back a different array instance. Read
		/// arValues after the call instead of a reference saved beforehand. The int result is not
		/// compared with the array's length here.
		/// </summary>
		public virtual int TwainGetAvailablePaperSize(ref System.Array arValues)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailablePaperSize", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailablePaperSize(ref arValues);
		}
		#endregion

		#region dynamic TwainGetPaperSize

		public virtual GdPicturePro5.TwainPaperSize TwainGetPaperSize()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetPaperSize", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetPaperSize();
		}
		#endregion

		#region dynamic TwainGetLastResultCode

		/// <summary>
		/// A plain forwarded read. Nothing in this wrapper records or clears a result code, so the
		/// value depends only on what the control holds at the moment of the call; the
		/// condition-code reader below behaves the same.
		/// </summary>
		public virtual GdPicturePro5.TwainResultCode TwainGetLastResultCode()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetLastResultCode", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetLastResultCode();
		}
		#endregion

		#region dynamic TwainGetLastConditionCode

		public virtual GdPicturePro5.TwainConditionCode TwainGetLastConditionCode()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetLastConditionCode", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetLastConditionCode();
		}
		#endregion

		#region dynamic TwainGetHideUI

		public virtual bool TwainGetHideUI()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetHideUI", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetHideUI();
		}
		#endregion

		#region dynamic TwainGetDuplexMode

		/// <summary>
		/// The mode comes back as a raw int, while TwainEnableDuplex takes a bool. Do not assume
		/// the int is limited to 0 and 1 without checking the control's values.
		/// </summary>
		public virtual int TwainGetDuplexMode()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetDuplexMode", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetDuplexMode();
		}
		#endregion

		#region dynamic TwainGetDefaultSourceName

		public virtual string TwainGetDefaultSourceName()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetDefaultSourceName", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetDefaultSourceName();
		}
		#endregion

		#region dynamic TwainGetCurrentSourceName

		public virtual string TwainGetCurrentSourceName()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCurrentSourceName", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCurrentSourceName();
		}
		#endregion

		#region dynamic TwainGetCurrentResolution

		public virtual int TwainGetCurrentResolution()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCurrentResolution", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCurrentResolution();
		}
		#endregion

		#region dynamic TwainGetCurrentPixelType

		public virtual GdPicturePro5.TwainPixelType TwainGetCurrentPixelType()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCurrentPixelType", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCurrentPixelType();
		}
		#endregion

		#region dynamic TwainGetCurrentContrast

		public virtual int TwainGetCurrentContrast()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCurrentContrast", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCurrentContrast();
		}
		#endregion

		#region dynamic TwainGetCurrentBrightness

		public virtual int TwainGetCurrentBrightness()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCurrentBrightness", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCurrentBrightness();
		}
		#endregion

		#region dynamic TwainSetCurrentPixelFlavor

		/// <summary>
		/// The flavor is a raw int passed unchecked; the matching getter below also returns a raw
		/// int rather than an enum.
		/// </summary>
		public virtual bool TwainSetCurrentPixelFlavor(int nPixelFlavor)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainSetCurrentPixelFlavor", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainSetCurrentPixelFlavor(nPixelFlavor);
		}
		#endregion

		#region dynamic TwainGetCurrentPixelFlavor

		public virtual int TwainGetCurrentPixelFlavor()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCurrentPixelFlavor", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCurrentPixelFlavor();
		}
		#endregion

		#region dynamic TwainSetCurrentPlanarChunky

		/// <summary>
		/// The planar/chunky setting is forwarded as a plain int with no range check, and its
		/// getter returns whatever int the control holds.
		/// </summary>
		public virtual bool TwainSetCurrentPlanarChunky(int nPlanarChunky)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainSetCurrentPlanarChunky", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainSetCurrentPlanarChunky(nPlanarChunky);
		}
		#endregion

		#region dynamic TwainGetCurrentPlanarChunky

		public virtual int TwainGetCurrentPlanarChunky()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCurrentPlanarChunky", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCurrentPlanarChunky();
		}
		#endregion

		#region dynamic TwainHasCameraPreviewUI

		public virtual bool TwainHasCameraPreviewUI()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainHasCameraPreviewUI", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainHasCameraPreviewUI();
		}
		#endregion

		#region dynamic TwainSetCurrentThreshold

		/// <summary>
		/// nThreshold goes through without clamping, so any range limit is enforced only by the
		/// control and reported through the bool result.
		/// </summary>
		public virtual bool TwainSetCurrentThreshold(int nThreshold)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainSetCurrentThreshold", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainSetCurrentThreshold(nThreshold);
		}
		#endregion

		#region dynamic TwainGetCurrentThreshold

		public virtual int TwainGetCurrentThreshold()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCurrentThreshold", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCurrentThreshold();
		}
		#endregion

		#region dynamic TwainGetCurrentBitDepth

		public virtual int TwainGetCurrentBitDepth()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCurrentBitDepth", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCurrentBitDepth();
		}
		#endregion

		#region dynamic TwainGetCapItemType

		/// <summary>
		/// The item type returned here is the kind of value TwainSetCapCurrentString and
		/// TwainSetCapCurrentNumeric expect as nItemType. Reading it first gives those setters a
		/// type that comes from the control itself.
		/// </summary>
		public virtual GdPicturePro5.TwainItemTypes TwainGetCapItemType(GdPicturePro5.TwainCapabilities nCap)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetCapItemType", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetCapItemType(nCap);
		}
		#endregion

		#region dynamic TwainResetCap

		/// <summary>
		/// Forwarded with the capability enum unchanged; the bool result is the only signal of
		/// whether the reset was accepted.
		/// </summary>
		public virtual bool TwainResetCap(GdPicturePro5.TwainCapabilities nCap)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainResetCap", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainResetCap(nCap);
		}
		#endregion

		#region dynamic TwainSetCapCurrentString

		/// <summary>
		/// nItemType is forwarded as given; this wrapper does not check that it matches the
		/// capability or that sNewValue parses as that type.
		/// </summary>
		public virtual bool TwainSetCapCurrentString(GdPicturePro5.TwainCapabilities nCap, GdPicturePro5.TwainItemTypes nItemType, string sNewValue)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainSetCapCurrentString", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainSetCapCurrentString(nCap, nItemType, sNewValue);
		}
		#endregion

		#region dynamic TwainSetCapCurrentNumeric

		/// <summary>
		/// The new value is an int, so capabilities that take fractional values cannot receive one
		/// through this method.
		/// </summary>
		public virtual bool TwainSetCapCurrentNumeric(GdPicturePro5.TwainCapabilities nCap, GdPicturePro5.TwainItemTypes nItemType, int nNewValue)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainSetCapCurrentNumeric", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainSetCapCurrentNumeric(nCap, nItemType, nNewValue);
		}
		#endregion

		#region dynamic TwainIsFeederLoaded

		public virtual bool TwainIsFeederLoaded()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainIsFeederLoaded", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainIsFeederLoaded();
		}
		#endregion

		#region dynamic TwainIsAutoFeedOn

		public virtual bool TwainIsAutoFeedOn()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainIsAutoFeedOn", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainIsAutoFeedOn();
		}
		#endregion

		#region dynamic TwainSelectFeeder

		/// <summary>
		/// The flag goes to the control unchanged. TwainIsFeederSelected reads the resulting state
		/// back, and TwainHasFeeder and TwainIsFeederLoaded are independent plain reads.
		/// </summary>
		public virtual bool TwainSelectFeeder(bool bSelectFeeder)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainSelectFeeder", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainSelectFeeder(bSelectFeeder);
		}
		#endregion

		#region dynamic TwainIsFeederSelected

		public virtual bool TwainIsFeederSelected()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainIsFeederSelected", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainIsFeederSelected();
		}
		#endregion

		#region dynamic TwainHasFeeder

		public virtual bool TwainHasFeeder()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainHasFeeder", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainHasFeeder();
		}
		#endregion

		#region dynamic TwainGetAvailableCapValueNoString

		/// <summary>
		/// nNumber selects one entry of the capability's value list. The index is not checked here
		/// against TwainGetAvailableCapValuesCount, so out-of-range handling is left to the
		/// control.
		/// </summary>
		public virtual string TwainGetAvailableCapValueNoString(GdPicturePro5.TwainCapabilities nCap, int nNumber)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableCapValueNoString", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableCapValueNoString(nCap, nNumber);
		}
		#endregion

		#region dynamic TwainGetAvailableCapValueNoNumeric

		public virtual double TwainGetAvailableCapValueNoNumeric(GdPicturePro5.TwainCapabilities nCap, int nNumber)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableCapValueNoNumeric", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableCapValueNoNumeric(nCap, nNumber);
		}
		#endregion

		#region dynamic TwainGetAvailableCapValuesString

		/// <summary>
		/// The string and numeric array forms both pass arValues by ref, so the control may replace
		/// the caller's array. Always read the variable after the call.
		/// </summary>
		public virtual int TwainGetAvailableCapValuesString(GdPicturePro5.TwainCapabilities nCap, ref System.Array arValues)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableCapValuesString", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableCapValuesString(nCap, ref arValues);
		}
		#endregion

		#region dynamic TwainGetAvailableCapValuesNumeric

		public virtual int TwainGetAvailableCapValuesNumeric(GdPicturePro5.TwainCapabilities nCap, ref System.Array arValues)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableCapValuesNumeric", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableCapValuesNumeric(nCap, ref arValues);
		}
		#endregion

		#region dynamic TwainGetAvailableCapValuesCount

		/// <summary>
		/// The count, the single-entry lookups above and the array forms are separate calls to the
		/// control. If the source changes between them, the count and the entries fetched
		/// afterwards may not agree.
		/// </summary>
		public virtual int TwainGetAvailableCapValuesCount(GdPicturePro5.TwainCapabilities nCap)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableCapValuesCount", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableCapValuesCount(nCap);
		}
		#endregion

		#region dynamic TwainGetAvailableYResolutionNo

		/// <summary>
		/// X and Y resolutions are queried through separate trios of index, count and array
		/// methods; this wrapper never combines or pairs them.
		/// </summary>
		public virtual int TwainGetAvailableYResolutionNo(int nNumber)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableYResolutionNo", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableYResolutionNo(nNumber);
		}
		#endregion

		#region dynamic TwainGetAvailableYResolutionsCount

		public virtual int TwainGetAvailableYResolutionsCount()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableYResolutionsCount", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableYResolutionsCount();
		}
		#endregion

		#region dynamic TwainGetAvailableYResolutions

		public virtual int TwainGetAvailableYResolutions(ref System.Array arValues)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableYResolutions", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableYResolutions(ref arValues);
		}
		#endregion

		#region dynamic TwainGetAvailableXResolutionNo

		public virtual int TwainGetAvailableXResolutionNo(int nNumber)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableXResolutionNo", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableXResolutionNo(nNumber);
		}
		#endregion

		#region dynamic TwainGetAvailableXResolutionsCount

		public virtual int TwainGetAvailableXResolutionsCount()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableXResolutionsCount", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableXResolutionsCount();
		}
		#endregion

		#region dynamic TwainGetAvailableXResolutions

		/// <summary>
		/// Like the other array readers, the array may be swapped by the control because it is
		/// passed by ref. The int result passes through without being checked against the array
		/// length.
		/// </summary>
		public virtual int TwainGetAvailableXResolutions(ref System.Array arValues)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableXResolutions", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableXResolutions(ref arValues);
		}
		#endregion

		#region dynamic TwainGetAvailablePixelTypeNo

		/// <summary>
		/// Pixel types and bit depths follow the same index, count and array pattern. The values
		/// come back as plain ints, not as the TwainPixelType enum returned by
		/// TwainGetCurrentPixelType.
		/// </summary>
		public virtual int TwainGetAvailablePixelTypeNo(int nNumber)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailablePixelTypeNo", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailablePixelTypeNo(nNumber);
		}
		#endregion

		#region dynamic TwainGetAvailablePixelTypesCount

		public virtual int TwainGetAvailablePixelTypesCount()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailablePixelTypesCount", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailablePixelTypesCount();
		}
		#endregion

		#region dynamic TwainGetAvailablePixelTypes

		public virtual int TwainGetAvailablePixelTypes(ref System.Array arValues)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailablePixelTypes", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailablePixelTypes(ref arValues);
		}
		#endregion

		#region dynamic TwainGetAvailableBitDepthNo

		public virtual int TwainGetAvailableBitDepthNo(int nNumber)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableBitDepthNo", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableBitDepthNo(nNumber);
		}
		#endregion

		#region dynamic TwainGetAvailableBitDepthsCount

		public virtual int TwainGetAvailableBitDepthsCount()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableBitDepthsCount", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableBitDepthsCount();
		}
		#endregion

		#region dynamic TwainGetAvailableBitDepths

		public virtual int TwainGetAvailableBitDepths(ref System.Array arValues)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableBitDepths", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableBitDepths(ref arValues);
		}
		#endregion

		#region dynamic TwainGetAvailableContrastNo

		/// <summary>
		/// An entry from the available list is a double, while TwainGetCurrentContrast returns an
		/// int. Comparing the two needs a conversion, for example rounding 10.0 to 10.
		/// </summary>
		public virtual double TwainGetAvailableContrastNo(int nNumber)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableContrastNo", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableContrastNo(nNumber);
		}
		#endregion

		#region dynamic TwainGetAvailableContrastCount

		public virtual int TwainGetAvailableContrastCount()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableContrastCount", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableContrastCount();
		}
		#endregion

		#region dynamic TwainGetAvailableContrast

		public virtual int TwainGetAvailableContrast(ref System.Array arValues)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableContrast", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableContrast(ref arValues);
		}
		#endregion

		#region dynamic TwainGetAvailableBrightnessNo

		/// <summary>
		/// As with contrast, available brightness entries are doubles and the current brightness is
		/// an int, so match them by conversion rather than by direct equality.
		/// </summary>
		public virtual double TwainGetAvailableBrightnessNo(int nNumber)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableBrightnessNo", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableBrightnessNo(nNumber);
		}
		#endregion

		#region dynamic TwainGetAvailableBrightnessCount

		public virtual int TwainGetAvailableBrightnessCount()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableBrightnessCount", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableBrightnessCount();
		}
		#endregion

		#region dynamic TwainGetAvailableBrightness

		public virtual int TwainGetAvailableBrightness(ref System.Array arValues)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainGetAvailableBrightness", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainGetAvailableBrightness(ref arValues);
		}
		#endregion

		#region dynamic TwainEndXfer

		/// <summary>
		/// The bool from the control is returned as is. The all-transfers variant below and the two
		/// status readers after it are likewise single forwarded calls.
		/// </summary>
		public virtual bool TwainEndXfer()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainEndXfer", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainEndXfer();
		}
		#endregion

		#region dynamic TwainEndAllXfers

		public virtual bool TwainEndAllXfers()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainEndAllXfers", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainEndAllXfers();
		}
		#endregion

		#region dynamic TwainLastXferFail

		public virtual bool TwainLastXferFail()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainLastXferFail", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainLastXferFail();
		}
		#endregion

		#region dynamic TwainUserClosedSource

		public virtual bool TwainUserClosedSource()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainUserClosedSource", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainUserClosedSource();
		}
		#endregion

		#region dynamic TwainSetApplicationInfo

		/// <summary>
		/// There is no result, so the only failure this wrapper can raise is the state exception.
		/// The eight arguments are forwarded in the same order they are declared, so reordering
		/// parameters here would silently swap the values.
		/// </summary>
		public virtual void TwainSetApplicationInfo(int nMajorNumVersion, int nMinorNumVersion, GdPicturePro5.TwainLanguage nLanguageID, GdPicturePro5.TwainCountry nCountryID, string sVersionInfo, string sCompanyName, string sProductFamily, string sProductName)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainSetApplicationInfo", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			ocx.TwainSetApplicationInfo(nMajorNumVersion, nMinorNumVersion, nLanguageID, nCountryID, sVersionInfo, sCompanyName, sProductFamily, sProductName);
		}
		#endregion

		#region dynamic TwainEnableDuplex

		/// <summary>
		/// The bool request goes through unchanged; read TwainGetDuplexMode afterwards to see the
		/// int mode the control reports.
		/// </summary>
		public virtual bool TwainEnableDuplex(bool bDuplex)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainEnableDuplex", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainEnableDuplex(bDuplex);
		}
		#endregion

		#region dynamic TwainDisableSource

		public virtual bool TwainDisableSource()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainDisableSource", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainDisableSource();
		}
		#endregion

		#region dynamic TwainDisableAutoSourceClose

		/// <summary>
		/// A void setter with no result; whether the flag took effect is visible only through the
		/// control's later behaviour.
		/// </summary>
		public virtual void TwainDisableAutoSourceClose(bool bDisableAutoSourceClose)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainDisableAutoSourceClose", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			ocx.TwainDisableAutoSourceClose(bDisableAutoSourceClose);
		}
		#endregion

		#region Boiler plate

		#region dynamic TwainCloseSourceManager

		/// <summary>
		/// This overload supplies 0 for the handle so both overloads reach the same control call.
		/// Any change to the handle value must be made in both places, and the same pattern holds
		/// for TwainAcquireToDib and CreateImageFromTwain.
		/// </summary>
		public virtual bool TwainCloseSourceManager()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainCloseSourceManager", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainCloseSourceManager(0);
		}
		#endregion

		#region dynamic TwainCloseSourceManager

		/// <summary>
		/// hwnd is typed int, so callers holding a window Handle as IntPtr must convert it to int
		/// before calling.
		/// </summary>
		public virtual bool TwainCloseSourceManager(int hwnd)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainCloseSourceManager", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainCloseSourceManager(hwnd);
		}
		#endregion

		#region dynamic TwainCloseSource

		public virtual bool TwainCloseSource()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainCloseSource", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainCloseSource();
		}
		#endregion

		#region dynamic TwainAcquireToDib

		/// <summary>
		/// Forwards with a 0 handle; the int result from the control is returned unchanged.
		/// </summary>
		public virtual int TwainAcquireToDib()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainAcquireToDib", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainAcquireToDib(0);
		}
		#endregion

		#region dynamic TwainAcquireToDib

		public virtual int TwainAcquireToDib(int hwnd)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainAcquireToDib", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainAcquireToDib(hwnd);
		}
		#endregion

		#region dynamic TwainPdfStop

		public virtual GdPicturePro5.GdPictureStatus TwainPdfStop()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainPdfStop", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainPdfStop();
		}
		#endregion

		#region dynamic TwainAddGdPictureImageToPdf

		/// <summary>
		/// nImageID is typed object and passed without conversion, so the boxed type the caller
		/// supplies is the type the COM call receives.
		/// </summary>
		public virtual GdPicturePro5.GdPictureStatus TwainAddGdPictureImageToPdf(object nImageID)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainAddGdPictureImageToPdf", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainAddGdPictureImageToPdf(nImageID);
		}
		#endregion

		#region dynamic TwainPdfStart

		/// <summary>
		/// Only the path is given; the remaining four arguments are left for the control to
		/// default, which is why this overload cannot simply call ocx.TwainPdfStart.
		/// </summary>
		public virtual GdPicturePro5.GdPictureStatus TwainPdfStart(string sFilePath)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainPdfStart", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			// The array length of 5 must match the target's parameter count, or reflection throws
			// TargetParameterCountException. Type.Missing tells COM interop that an argument is
			// omitted so the control applies its own defaults.
			object[] @params = new object[5] {sFilePath, Type.Missing, Type.Missing, Type.Missing, Type.Missing};

			// Reflection looks the method up on the interface type by name and invokes it on ocx.
			// An exception thrown by the control arrives wrapped in TargetInvocationException,
			// unlike the direct call in the five-argument overload. The boxed result is cast back
			// to GdPictureStatus.
			GdPicturePro5.GdPictureStatus _ret_val = (GdPicturePro5.GdPictureStatus) typeof(GdPicturePro5._Imaging).GetMethod("TwainPdfStart").Invoke(ocx, @params);
			return _ret_val;
		}
		#endregion

		#region dynamic TwainPdfStart

		/// <summary>
		/// All five strings are supplied, so the call goes directly to the control without
		/// reflection, and exceptions propagate unwrapped.
		/// </summary>
		public virtual GdPicturePro5.GdPictureStatus TwainPdfStart(string sFilePath, string sTitle, string sCreator, string sAuthor, string sProducer)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("TwainPdfStart", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.TwainPdfStart(sFilePath, sTitle, sCreator, sAuthor, sProducer);
		}
		#endregion

		#region dynamic CreateImageFromTwain

		public virtual int CreateImageFromTwain()
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("CreateImageFromTwain", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			// This overload passes a 0 handle to the same call as the overload below, and the int
			// result comes back unchanged.
			return ocx.CreateImageFromTwain(0);
		}
		#endregion

		#region dynamic CreateImageFromTwain

		public virtual int CreateImageFromTwain(int hwnd)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("CreateImageFromTwain", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.CreateImageFromTwain(hwnd);
		}
		#endregion

		#region dynamic ExifTagSetValueString

		/// <summary>
		/// The tag ID, type and string go to the control unchanged. This wrapper does not check
		/// that sTagData suits nTagType, so mismatches surface only in the returned status.
		/// </summary>
		public virtual GdPicturePro5.GdPictureStatus ExifTagSetValueString(GdPicturePro5.Tags nTagID, GdPicturePro5.TagTypes nTagType, string sTagData)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("ExifTagSetValueString", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.ExifTagSetValueString(nTagID, nTagType, sTagData);
		}
		#endregion

		#region dynamic ExifTagSetValueBytes

		/// <summary>
		/// arTagData is passed by ref even though it supplies data, so the control may replace the
		/// caller's array. Read the variable again after the call if it is reused.
		/// </summary>
		public virtual GdPicturePro5.GdPictureStatus ExifTagSetValueBytes(GdPicturePro5.Tags nTagID, GdPicturePro5.TagTypes nTagType, ref System.Array arTagData)
		{
			if (ocx == null) 
			{
				throw new AxHost.InvalidActiveXStateException("ExifTagSetValueBytes", AxHost.ActiveXInvokeKind.MethodInvoke);
			}

			return ocx.ExifTagSetValueBytes(nTagID, nTagType, ref arTagData);
		}
		#endregion
		#endregion
	}
}
