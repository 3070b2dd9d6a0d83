using System.Collections;
using System.ComponentModel;
using System.ComponentModel.Design.Serialization;
using System.Drawing;
using Xunit;

namespace JalveVex.Windows.Forms.Magnetic.Tests
{
	public class ConverterTests
	{
		static IDictionary Values(TypeConverter converter, object value)
		{
			Hashtable values = new Hashtable();
			foreach (PropertyDescriptor p in converter.GetProperties(value))
				values[p.Name] = p.GetValue(value);
			return values;
		}

		[Fact]
		public void Text3DRoundTripsThroughTheDesignerAndThePropertyGrid()
		{
			TypeConverter converter = TypeDescriptor.GetConverter(typeof(Text3D));
			Assert.IsType<Text3DConverter>(converter);
			Text3D text = new Text3D(true, false, Color.Navy, Color.Yellow);
			InstanceDescriptor descriptor = (InstanceDescriptor)converter.ConvertTo(text, typeof(InstanceDescriptor));
			foreach (Text3D copy in new[] { (Text3D)descriptor.Invoke(), (Text3D)converter.CreateInstance(Values(converter, text)) })
			{
				Assert.True(copy.Shadow);
				Assert.False(copy.Highlight);
				Assert.Equal(Color.Navy, copy.ShadowColor);
				Assert.Equal(Color.Yellow, copy.HighlightColor);
			}
		}

		[Fact]
		public void PostCodeDisplayExpandsAndRoundTrips()
		{
			TypeConverter converter = TypeDescriptor.GetConverter(typeof(PostCodeDisplay));
			PostCodeDisplay digits = new PostCodeDisplay { DigitWidth = 9, DigitHeight = 30, ActiveColor = Color.Red };
			Assert.True(converter.GetPropertiesSupported());
			Assert.Equal("9x30", converter.ConvertToString(digits));
			PostCodeDisplay copy = (PostCodeDisplay)converter.CreateInstance(Values(converter, digits));
			Assert.Equal(9, copy.DigitWidth);
			Assert.Equal(30, copy.DigitHeight);
			Assert.Equal(Color.Red, copy.ActiveColor);
		}
	}
}
