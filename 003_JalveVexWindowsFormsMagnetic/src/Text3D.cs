namespace JalveVex.Windows.Forms.Magnetic
{
	using System.Drawing;
	using System.ComponentModel;
	using System.Windows.Forms.Design;

	/// <summary>
	/// Shadow and highlight settings for a caption, expanded in the designer through
	/// Text3DConverter.
	/// </summary>
	[TypeConverter( typeof( Text3DConverter ) )]
	public class Text3D
	{
		bool		shadow = true;
		bool		highlight = true;

		/// <summary>
		/// These defaults must match the DefaultValue attributes below, or the designer will
		/// serialize unchanged values.
		/// </summary>
		Color		shadowColor = Color.DarkGray;
		Color		highlightColor = Color.White;

		public Text3D()
		{
		}

		/// <summary>
		/// Sets all four values at once, so a copy can be built from existing settings.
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
}
