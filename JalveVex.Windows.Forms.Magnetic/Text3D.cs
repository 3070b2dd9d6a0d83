/*
 * Holds whether 3-D text gets a shadow and a highlight, and the colour of each. Text3DConverter
 * makes a Text3D expand into four editable entries in the property grid. When a sub-value changes,
 * the converter rebuilds the whole object from the edited values, and the designer writes it as
 * one call to the four-value constructor.
 */
namespace JalveVex.Windows.Forms.Magnetic
{
	using System;
	using System.Drawing;
	using System.ComponentModel;
	using System.ComponentModel.Design.Serialization;
	using System.Windows.Forms.Design;

	[TypeConverter( typeof( Text3DConverter ) )]
	public class Text3D
	{
		/// <summary>
		/// Defaults match the DefaultValue attributes below, so unchanged values are left out of
		/// designer code.
		/// </summary>
		bool		shadow = true;
		bool		highlight = true;

		Color		shadowColor = Color.DarkGray;
		Color		highlightColor = Color.White;

		public Text3D()
		{
		}

		/// <summary>
		/// Text3DConverter finds this constructor by its exact parameter types. Changing their
		/// order or types means that lookup finds no constructor.
		/// </summary>
		public Text3D( bool shadow, bool highlight, Color shadowColor, Color highlightColor )
		{
			this.shadow = shadow;
			this.highlight = highlight;

			this.shadowColor = shadowColor;
			this.highlightColor = highlightColor;
		}

		[DefaultValue( true )]
		public bool Shadow
		{
			get
			{
				return shadow;
			}
			set
			{
				shadow = value;
			}
		}

		[DefaultValue( true )]
		public bool Highlight
		{
			get
			{
				return highlight;
			}
			set
			{
				highlight = value;
			}
		}

		[DefaultValue( typeof( Color ), "DarkGray" )]
		public Color ShadowColor
		{
			get
			{
				return shadowColor;
			}
			set
			{
				shadowColor = value;
			}
		}

		[DefaultValue( typeof( Color ), "White" )]
		public Color HighlightColor
		{
			get
			{
				return highlightColor;
			}
			set
			{
				highlightColor = value;
			}
		}
	}

	/// <summary>
	/// Expands a Text3D into its four values in the property grid, and lets the designer write it
	/// as a call to the four-value constructor.
	/// </summary>
	public class Text3DConverter : TypeConverter
	{
		/// <summary>
		/// Claiming InstanceDescriptor lets the designer serialize a Text3D as a constructor call
		/// instead of a resource.
		/// </summary>
		public override bool CanConvertTo(ITypeDescriptorContext context, Type destinationType)
		{
			if (destinationType == typeof(InstanceDescriptor))
				return true;
			return base.CanConvertTo(context, destinationType);
		}

		public override object ConvertTo(ITypeDescriptorContext context, System.Globalization.CultureInfo culture, object value, Type destinationType)
		{
			if (destinationType == typeof(InstanceDescriptor) && value is Text3D)
			{
				Text3D t = (Text3D)value;
				// Argument order in the descriptor below must follow this parameter list.
				System.Reflection.ConstructorInfo ctor = typeof(Text3D).GetConstructor(new Type[] { typeof(bool), typeof(bool), typeof(Color), typeof(Color) });
				return new InstanceDescriptor(ctor, new object[] { t.Shadow, t.Highlight, t.ShadowColor, t.HighlightColor });
			}
			return base.ConvertTo(context, culture, value, destinationType);
		}

		/// <summary>
		/// Returning true makes the grid build a new Text3D through CreateInstance after a
		/// sub-value is edited, instead of changing the existing instance.
		/// </summary>
		public override bool GetCreateInstanceSupported(ITypeDescriptorContext context)
		{
			return true;
		}

		/// <summary>
		/// The dictionary is keyed by property name. A missing key or a value of the wrong type
		/// makes the cast throw.
		/// </summary>
		public override object CreateInstance(ITypeDescriptorContext context, System.Collections.IDictionary propertyValues)
		{
			return new Text3D((bool)propertyValues["Shadow"], (bool)propertyValues["Highlight"],
				(Color)propertyValues["ShadowColor"], (Color)propertyValues["HighlightColor"]);
		}

		/// <summary>
		/// Returns every property of Text3D that passes the attribute filter, which supplies the
		/// four expandable entries.
		/// </summary>
		public override PropertyDescriptorCollection GetProperties(ITypeDescriptorContext context, object value, Attribute[] attributes)
		{
			return TypeDescriptor.GetProperties(typeof(Text3D), attributes);
		}

		public override bool GetPropertiesSupported(ITypeDescriptorContext context)
		{
			return true;
		}
	}
}
