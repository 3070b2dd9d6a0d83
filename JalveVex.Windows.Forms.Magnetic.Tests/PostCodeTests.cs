using System.Drawing;
using Xunit;

namespace JalveVex.Windows.Forms.Magnetic.Tests
{
	public class PostCodeTests
	{
		[Fact]
		public void ShowsItsTextAsSegmentDigitsInsideItsBevel()
		{
			PostCode code = new PostCode { Size = new Size(120, 40) };
			code.Digits.ActiveColor = Color.Red;
			code.Digits.InactiveColor = Color.Blue;
			int Red() => Nag.Count(Nag.Paint(code), c => c.ToArgb() == Color.Red.ToArgb());
			code.Text = "1";
			int one = Red();
			code.Text = "88";
			Assert.True(one > 0);
			Assert.True(Red() > 2 * one);
			code.Text = "";
			Assert.Equal(0, Red());
			Bitmap b = Nag.Paint(code);
			Assert.NotEqual(Color.White.ToArgb(), b.GetPixel(0, 20).ToArgb());
		}
	}
}
