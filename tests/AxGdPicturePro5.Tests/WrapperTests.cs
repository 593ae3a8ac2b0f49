/*
 * Checks that wrapper members used before EndInit fail with an InvalidActiveXStateException whose
 * text names that member.
 */
using System;
using AxGdPicturePro5;
using Xunit;

/// <summary>
/// The rules the AxHost wrappers rest on, through the wrappers as the program uses them.
/// </summary>
public class WrapperTests
{
    private static void AssertThrowsNaming(string member, Action call)
    {
        Exception e = Assert.ThrowsAny<Exception>(call);
        // The type is matched by name only, so any class of that name passes; ToString holds both
        // the message and the stack trace, so the member name may come from either.
        Assert.Equal("InvalidActiveXStateException", e.GetType().Name);
        Assert.Contains(member, e.ToString());
    }

    [Fact]
    public void MembersUsedBeforeEndInitThrowNamingThemselves()
    {
        using (AxImaging imaging = new AxImaging())
        using (AxGdViewer viewer = new AxGdViewer())
        {
            // The imaging control stops between BeginInit and EndInit, while the viewer gets no
            // init calls at all; both states must throw.
            imaging.BeginInit();
            AssertThrowsNaming("argb", () => imaging.argb(255, 1, 2, 3));
            AssertThrowsNaming("SetLicenseNumber", () => imaging.SetLicenseNumber("key"));
            AssertThrowsNaming("LicenseKEY", () => viewer.LicenseKEY = "key");
            AssertThrowsNaming("DisplayFromGdPictureImage", () => viewer.DisplayFromGdPictureImage(1));
        }
    }
}
