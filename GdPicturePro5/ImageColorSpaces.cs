namespace GdPicturePro5 {
  using System;
  using System.Runtime.InteropServices;
  using System.Runtime.InteropServices.ComTypes;

  /// <summary>
  /// The fixed Guid gives this enum a stable identity for COM interop.
  /// </summary>
  [Guid("8F03DF30-8B6D-4A54-8694-AB03724B2948")]
  public enum ImageColorSpaces {
    /// <summary>
    /// Zero is the default for unset fields, so those read as Unknown.
    /// </summary>
    ImageColorSpaceUnknown = 0,
    ImageColorSpaceRGB = 1,
    ImageColorSpaceCMYK = 2,
    ImageColorSpaceGRAY = 3,
    ImageColorSpaceYCBCR = 4,
    ImageColorSpaceYCCK = 5
  }
}
