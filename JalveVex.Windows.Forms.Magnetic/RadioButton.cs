using System;
using System.Drawing;
using System.Windows.Forms;
using System.ComponentModel;
using System.Drawing.Drawing2D;
using System.Drawing.Design;
using System.Windows.Forms.Design;


namespace JalveVex.Windows.Forms.Magnetic
{
	#region RadioButton
	/// <summary>
	/// Summary description RadioButton.
	/// </summary>
	[ToolboxBitmap(typeof(RadioButton))]
	public class RadioButton : JalveVex.Windows.Forms.Magnetic.ShapeButtonBase
	{
		#region RadioButton Members


		private Color pinColor = Color.Red;

		/// <summary>
		/// Gets and sets radio button's pinColor
		/// </summary>
		[DefaultValue(typeof(System.Drawing.Color), "Red"), Description("Pin button color"), Category("Appearance")]
		public Color PinColor
		{
			get {return pinColor;}
			set 
			{
				if(pinColor != value)
				{
					pinColor = value;
					Invalidate();
					OnPinColorChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the PinColor property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the PinColor property changed")]
		public event System.EventHandler PinColorChanged;
		/// <summary>
		/// Вызывается при возникновении события PinColorChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnPinColorChanged(System.EventArgs e)
		{
			if(PinColorChanged != null) PinColorChanged(this, e);
		}

		private ShapeKinds pinShape = ShapeKinds.Ellipse;

		/// <summary>
		/// Gets and sets pin's pinShape
		/// </summary>
		[Category("Appearance"), Description("Button pinShape"), DefaultValue(ShapeKinds.Ellipse)]
		public ShapeKinds PinShape
		{
			get {return pinShape;}
			set 
			{
				if(pinShape != value)
				{
					pinShape = value;
					Invalidate();
					OnPinShapeChanged(new EventArgs());
				}
			}
		}


		/// <summary>
		/// Occurs when the PinShape property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the PinShape property changed")]
		public event System.EventHandler PinShapeChanged;
		/// <summary>
		/// Вызывается при возникновении события PinShapeChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnPinShapeChanged(System.EventArgs e)
		{
			if(PinShapeChanged != null) PinShapeChanged(this, e);
		}


		private RadioButtonStyle buttonStyle = RadioButtonStyle.UpDown;
		/// <summary>
		/// Gets and sets button's style
		/// </summary>
		[Category("Appearance"), Description("Button style"), DefaultValue(RadioButtonStyle.UpDown)]
		public RadioButtonStyle ButtonStyle
		{
			get {return buttonStyle;}
			set 
			{
				if(buttonStyle != value)
				{
					buttonStyle = value;
					Invalidate();
					OnButtonStyleChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the ButtonStyle property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the ButtonStyle property changed")]
		public event System.EventHandler ButtonStyleChanged;
		/// <summary>
		/// Вызывается при возникновении события ButtonStyleChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnButtonStyleChanged(System.EventArgs e)
		{
			if(ButtonStyleChanged != null) ButtonStyleChanged(this, e);
		}


		/// <summary>
		/// Nested! Text by the default was empty string, and if string isn't empty string,
		/// for example, Text = "NewStaticTextThis" will be show twice
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected override void OnTextChanged(EventArgs e)
		{
			// Invalidate before the base handler so the new caption replaces the old one instead
			// of being painted over it.
			Invalidate();
			base.OnTextChanged (e);
		}
		
		/// <summary>
		/// Устанавливаем размер по умолчанию, который будет применяться при создании нового в форме.
		/// </summary>
		protected override System.Drawing.Size DefaultSize 
		{
			get { return new Size(128, 24); }
		}

		/// <summary>
		/// Rehow the mark.
		/// </summary>
		/// <param name="g">A Graphics that draws mark.</param>
		/// <param name="rect">Rectangle where the mark is draw.</param>
		private void DrawMark(Graphics g, Rectangle rect)
		{
			//Sizes of the mark and of the pin.
			int markSize = 10;
			int pinSize = 8;
			
			//rectangle that specifies button's mark rectangle
			Rectangle up = new Rectangle(rect.Right - markSize, rect.Top, markSize, markSize);
			//rectangle that specifies pin's rectangle
			Rectangle down = new Rectangle(rect.Left, rect.Top + pinSize, pinSize, pinSize);
			
			if(Pressed)
			{
				// When pressed, the pin moves 5 right and 7 up. Inside the 14x14 mark rectangle it
				// goes from (left, top+8) to (left+5, top+1), next to the mark at the top right.
				down.X += 5; down.Y -= 7;
			}
			
			g.SmoothingMode = SmoothingMode.AntiAlias; 
		
			if(FlatStyle == FlatStyle3D.Normal || Pressed || Highlighted)
			{
				Painter.FillShape(g, up, Shape, GetColor());
				Painter.DrawShape(g, up, Shape, GetBorderColor());
			}

			// The pin is drawn when the button is pressed, or when the style is UpDown; any other
			// style shows no pin until the button is pressed.
			if(Pressed || buttonStyle == RadioButtonStyle.UpDown)
			{
				// Three lines one pixel apart draw a thick stalk from the mark centre to the pin
				// centre; it only appears in the raised position.
				if(!Pressed) //если не нажата кнопка, тогда рисуем линию чтоб имитировать перемещение кнопки.
				{
					using (Pen stalk = new Pen(Color.DarkGray, 1))
					{
						g.DrawLine(stalk, up.Left + up.Width / 2, up.Top + up.Height / 2, 
							down.Left + down.Width / 2, down.Top + down.Height / 2);
						g.DrawLine(stalk, up.Left + up.Width / 2, up.Top + up.Height / 2, 
							down.Left + down.Width / 2 - 1, down.Top + down.Height / 2 - 1);
						g.DrawLine(stalk, up.Left + up.Width / 2, up.Top + up.Height / 2, 
							down.Left + down.Width / 2 + 1, down.Top + down.Height / 2 + 1);
					}
				}

				Painter.FillShape3D(g, down, PinShape, PinColor,false);
			}

			// Put the smoothing mode back so the text and selection drawn after DrawMark are not
			// antialiased.
			g.SmoothingMode = SmoothingMode.Default;
		}

		/// <summary>
		/// Вызывается когда поверхность контрола должна быть перерисована
		/// </summary>
		/// <param name="pe">A PaintEventArgs that contains the event data</param>
		protected override void OnPaint(System.Windows.Forms.PaintEventArgs pe)
		{
			//обязательно вызывать базовый метод
			base.OnPaint(pe);
		
			Draw (pe.Graphics, pe.ClipRectangle);
		}

		/// <summary>
		/// Redraw button
		/// </summary>
		/// <param name="g">A Graphics to draw.</param>
		/// <param name="r">Control rectangle</param>
		private void Draw(Graphics g, Rectangle r)
		{
			// Centres the 14x14 mark rectangle on the control height; with the default height of
			// 24, top = 7 and the mark covers rows 7 to 20.
			int heightPosition = Height/2 - 5;  // Position pin's rectangle.
			DrawMark(g, new Rectangle(2, heightPosition, 14, 14));

			// The caption and image start at x = 18, just to the right of the mark rectangle,
			// which runs from x = 2 to x = 15.
			int startPosition = 18; //Position caption's and image's left-up corner


			StringFormat format = new StringFormat();
			format.Alignment = StringAlignment.Near; 
			format.LineAlignment = StringAlignment.Center;
			format.HotkeyPrefix = System.Drawing.Text.HotkeyPrefix.Show;

			// Image takes priority over ImageList. Each one pushes the text start right by its
			// width plus a 2-pixel gap.
			if(Image != null)
			{
				int xImage = startPosition;
				int yImage = Height/2 - Image.Size.Height/2;  
				g.DrawImage(Image, xImage, yImage);
				startPosition += Image.Size.Width + 2;
			}
			else
				if(ImageList != null && ImageIndex >= 0 && ImageIndex < ImageList.Images.Count)
			{
				int xImage = startPosition;
				int yImage = Height/2 - ImageList.ImageSize.Height/2;  
				ImageList.Draw(g, xImage, yImage, ImageIndex);
				startPosition += ImageList.ImageSize.Width + 2;
			}

			// The text box spans the full height and the rest of the width; LineAlignment Center
			// centres the text vertically.
			Rectangle rt = new Rectangle(startPosition, 0, Width - startPosition, Height);
			using (Brush brush = new SolidBrush(ForeColor))
				Painter.PaintText3D(g, Text, Text3D, Font, brush, rt, format);
			format.Dispose();

			// DrawSelect is called whatever FlatStyle is set, unlike the other buttons, which call
			// it only for Flat.
			DrawSelect(g);
		}

		#endregion RadioButton Members
	}
	#endregion RadioButton
}
