using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.Design;
using System.Drawing.Drawing2D;
using System.ComponentModel;


namespace JalveVex.Windows.Forms.Magnetic
{
    /// <summary>
    /// Forms kind of button which can be 3d. 
    /// Advantage of this button is that it can have different shape and can be pressed. 
    /// For example, by default shape is Ellipse. Base class for Push3DButton, RadioButton, 
    /// ShadowButton
    /// </summary>
    public abstract class ShapeButtonBase : MagneticButtonBase
	{
		#region ShapeButtonBase Members

		private ShapeKinds shape = ShapeKinds.Ellipse;

		/// <summary>
		/// Gets and sets button's shape 
		/// </summary>
		[Category("Appearance"), Description("Button shape"), DefaultValue(ShapeKinds.Ellipse)]
		public ShapeKinds Shape 
		{
			// Every setter in this class returns early when the value is unchanged, so Invalidate
			// and the Changed event fire only on a real change.
			get {return shape;}
			set 
			{
				if(shape != value)
				{
					shape = value;
					Invalidate();
					OnShapeChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the Shape property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the Shape property changed")]
		public event System.EventHandler ShapeChanged;
		/// <summary>
		/// Вызывается при возникновении события ShapeChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnShapeChanged(System.EventArgs e)
		{
			if(ShapeChanged != null) ShapeChanged(this, e);
		}


		private System.Drawing.Color faceColor = Color.AliceBlue;
		/// <summary>
		/// Gets and sets button's color in normal state
		/// </summary>
		[DefaultValue(typeof(System.Drawing.Color), "AliceBlue"), Category("Appearance"), Description("Face button color")]
		public Color FaceColor
		{
			get {return faceColor;}
			set 
			{
				if(faceColor != value)
				{
					faceColor = value;
					Invalidate();
					OnFaceColorChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the FaceColor property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the FaceColor property changed")]
		public event System.EventHandler FaceColorChanged;
		/// <summary>
		/// Вызывается при возникновении события FaceColorChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnFaceColorChanged(System.EventArgs e)
		{
			if(FaceColorChanged != null) FaceColorChanged(this, e);
		}

		private System.Drawing.Color highlightColor = Color.LightSteelBlue;

		/// <summary>
		/// Gets and sets button's color in highlight state
		/// </summary>
		[Category("Appearance"), DefaultValue(typeof(System.Drawing.Color), "LightSteelBlue"), Description("Highlight button color")]
		public Color HighlightColor
		{
			get{return highlightColor;}
			set
			{
				if(highlightColor != value)
				{
					highlightColor = value;
					Invalidate();
					OnHighlightColorChanged(new EventArgs());
				}
			}
		}


		/// <summary>
		/// Occurs when the HighlightColor property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the HighlightColor property changed")]
		public event System.EventHandler HighlightColorChanged;
		/// <summary>
		/// Вызывается при возникновении события HighlightColorChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnHighlightColorChanged(System.EventArgs e)
		{
			if(HighlightColorChanged != null) HighlightColorChanged(this, e);
		}


		private System.Drawing.Color disabledColor = Color.LightGray;
		/// <summary>
		/// Gets and sets button's color in disabled state
		/// </summary>
		[Category("Appearance"), DefaultValue(typeof(System.Drawing.Color), "LightGray"), Description("Disabled button color")]
		public Color DisabledColor
		{
			get {return disabledColor;}
			set
			{
				if(disabledColor != value)
				{
					disabledColor = value;
					Invalidate();
					OnDisabledColorChanged(new EventArgs());
				}
			}
		}


		/// <summary>
		/// Occurs when the DisabledColor property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the DisabledColor property changed")]
		public event System.EventHandler DisabledColorChanged;
		/// <summary>
		/// Вызывается при возникновении события DisabledColorChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnDisabledColorChanged(System.EventArgs e)
		{
			if(DisabledColorChanged != null) DisabledColorChanged(this, e);
		}


		private System.Drawing.Color pressedColor = Color.LightSteelBlue;
		/// <summary>
		/// Gets and sets button's color in pressed state
		/// </summary>
		[Category("Appearance"), Description("Pressed button color"), DefaultValue(typeof(System.Drawing.Color), "LightSteelBlue")]
		public Color PressedColor
		{
			get {return pressedColor;}
			set 
			{
				if(pressedColor != value)
				{
					pressedColor = value;
					Invalidate();
					OnPressedColorChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the PressedColor property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the PressedColor property changed")]
		public event System.EventHandler PressedColorChanged;
		/// <summary>
		/// Вызывается при возникновении события PressedColorChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnPressedColorChanged(System.EventArgs e)
		{
			if(PressedColorChanged != null) PressedColorChanged(this, e);
		}



		private System.Drawing.Color borderColor = Color.Silver;
		/// <summary>
		/// Gets and sets button's borderColor in normal state 
		/// </summary>
		[DefaultValue(typeof(System.Drawing.Color), "Silver"), Description("Border button color"), Category("Appearance")]
		public Color BorderColor
		{
			get{return borderColor;}
			set
			{
				if(borderColor != value)
				{
					borderColor = value;
					Invalidate();
					OnBorderColorChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the BorderColor property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the BorderColor property changed")]
		public event System.EventHandler BorderColorChanged;
		/// <summary>
		/// Вызывается при возникновении события BorderColorChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnBorderColorChanged(System.EventArgs e)
		{
			if(BorderColorChanged != null) BorderColorChanged(this, e);
		}


		private System.Drawing.Color borderHighlightColor = Color.DodgerBlue;
		/// <summary>
		/// Gets and sets button's borderHighlightColor
		/// </summary>
		[Category("Appearance"), DefaultValue(typeof(System.Drawing.Color), "DodgerBlue"), Description("BorderHighlight button color")]
		public Color BorderHighlightColor
		{
			get {return borderHighlightColor;}
			set
			{
				if(borderHighlightColor != value)
				{
					borderHighlightColor = value;
					Invalidate();
					OnBorderHighlightColorChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the BorderHighlightColor property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the BorderHighlightColor property changed")]
		public event System.EventHandler BorderHighlightColorChanged;
		
		/// <summary>
		/// Вызывается при возникновении события BorderHighlightColorChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnBorderHighlightColorChanged(System.EventArgs e)
		{
			if(BorderHighlightColorChanged != null) BorderHighlightColorChanged(this, e);
		}


		private FlatStyle3D flatStyle = FlatStyle3D.Normal;

		/// <summary>
		/// Gets and sets button's flat style
		/// </summary>
		[DefaultValue(FlatStyle3D.Normal), Description("Width of button's border in pressed state"), Category("Appearance")]
		public FlatStyle3D FlatStyle
		{
			get{return flatStyle;}
			set
			{	
				if(flatStyle != value)
				{
					flatStyle = value;
					Invalidate();
					OnFlatStyleChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the FlatStyle property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the FlatStyle property changed")]
		public event System.EventHandler FlatStyleChanged;
		/// <summary>
		/// Вызывается при возникновении события FlatStyleChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnFlatStyleChanged(System.EventArgs e)
		{
			if(FlatStyleChanged != null) FlatStyleChanged(this, e);
		}

		private ButtonFaceStyle faceStyle = ButtonFaceStyle.Gradient3D;

		/// <summary>
		/// Gets and sets button's face style
		/// </summary>
		[DefaultValue(ButtonFaceStyle.Gradient3D), Description(""), Category("Appearance")]
		public ButtonFaceStyle FaceStyle
		{
			get{return faceStyle;}
			set
			{
				if(faceStyle != value)
				{
					faceStyle = value;
					Invalidate();
					OnFaceStyleChanged(new EventArgs());
				}
			}
		}


		/// <summary>
		/// Occurs when the FaceStyle property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the FaceStyle property changed")]
		public event System.EventHandler FaceStyleChanged;
		/// <summary>
		/// Вызывается при возникновении события FaceStyleChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnFaceStyleChanged(System.EventArgs e)
		{
			if(FaceStyleChanged != null) FaceStyleChanged(this, e);
		}


		/// <summary>
		/// Устанавливаем размер по умолчанию, который будет применяться при создании нового в форме.
		/// </summary>
		protected override System.Drawing.Size DefaultSize 
		{
			// The default size for new instances; RadioButton overrides it with 128x24.
			get { return new Size(96, 40); }
		}

		/// <summary>
		/// Чтобы определить какине нужно цвета
		/// </summary>
		protected Color GetColor()
		{
			// The checks run in priority order: disabled beats pressed, pressed beats highlighted,
			// and FaceColor is used only when none of these states apply.
			if(!Enabled) return DisabledColor;
			if(Pressed) return PressedColor;
			if(Highlighted) return HighlightColor;
			return FaceColor;
		}

		/// <summary>
		/// Возвращает нужный цвет границы
		/// </summary>
		protected Color GetBorderColor()
		{
			// Highlight is checked before focus, so a focused button under the mouse gets
			// BorderHighlightColor; black is used only for focus without highlight.
			if(Highlighted) return BorderHighlightColor; 
			if(Focused) return Color.Black;
			return BorderColor;
		}

		/// <summary>
		/// Filled and displayed the specified shape's button by shapeKhind.
		/// </summary>
		/// <param name="g">A Graphics that draws button's shape.</param>
		/// <param name="rect">Rectangle where the shape is draw.</param>
		/// <param name="invertFace">Flag if face shape is inverted</param>
		protected void DrawShape(Graphics g, Rectangle rect, bool invertFace)
		{
			// DrawShape sets the smoothing mode itself and resets it to Default afterwards, so
			// callers find Default after the call whatever they set before.
			g.SmoothingMode = SmoothingMode.HighQuality;

			// closes the shape
			Painter.FillShapeButton(g, rect, FaceStyle, Shape, GetColor(), Pressed && invertFace);
			Painter.DrawShape(g, rect, Shape, GetBorderColor());

			g.SmoothingMode = SmoothingMode.Default;
		}

		#endregion ShapeButtonBase Members
	}
}
