using System;
using System.Collections.Generic;
using System.Drawing;
using System.Text;
using Xunit;

namespace JalveVex.Windows.Forms.Magnetic.Tests
{
	public class ShapeTests
	{
		static string Filled(ShapeKinds shape)
		{
			ShapeButton button = Nag.Behind(() => new ShapeButton());
			button.Size = new Size(60, 60);
			button.Shape = shape;
			button.FaceColor = Color.Red;
			Bitmap b = Nag.Paint(button);
			StringBuilder s = new StringBuilder();
			for (int x = 0; x < b.Width; x++)
				for (int y = 0; y < b.Height; y++)
					s.Append(b.GetPixel(x, y).ToArgb() == Color.White.ToArgb() ? '0' : '1');
			return s.ToString();
		}

		[Fact]
		public void EveryShapeFillsItsOwnPixels()
		{
			Dictionary<string, ShapeKinds> seen = new Dictionary<string, ShapeKinds>();
			foreach (ShapeKinds shape in Enum.GetValues(typeof(ShapeKinds)))
			{
				if (seen.ContainsValue(shape)) continue;
				string pixels = Filled(shape);
				Assert.Contains('1', pixels);
				Assert.False(seen.ContainsKey(pixels), shape + " draws like " + (seen.ContainsKey(pixels) ? seen[pixels].ToString() : ""));
				seen[pixels] = shape;
			}
		}

		[Fact]
		public void AnAliasDrawsItsLibraryShape()
		{
			Assert.Equal(Filled(ShapeKinds.Ellipse), Filled(ShapeKinds.Round));
			Assert.Equal(Filled(ShapeKinds.RoundedRectangle), Filled(ShapeKinds.RoundRectangle));
			Assert.Equal(Filled(ShapeKinds.LeftArrow), Filled(ShapeKinds.ArrowLeft));
			Assert.Equal(Filled(ShapeKinds.RightArrow), Filled(ShapeKinds.ArrowRight));
			Assert.Equal(Filled(ShapeKinds.Octagon), Filled(ShapeKinds.Octogon));
		}
	}
}
