/*
 * A Windows Forms control that draws its Text as segment digits through a PostCodeDisplay and
 * frames it with a Painter bevel. Changing Text, Digits or BevelStyle invalidates the control, and
 * OnPaint redraws everything double-buffered.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using System.Drawing;

namespace JalveVex.Windows.Forms.Magnetic
{
	[ToolboxBitmap(typeof(PostCode))]
	public class PostCode : Control
	{
		PostCodeDisplay digits = new PostCodeDisplay();
		BevelStyles bevelStyle = BevelStyles.Flat;

		#region Events
		[Category("Property Changed"), Description("Occurs BevelStyle property changed")]
		public event EventHandler BevelStyleChanged;

		#endregion

		#region Constructors
		public PostCode()
		{
			// Setup Control for Using Windows WM_PAINT Memory Buffer, it saves OnPaint methods free of flicker 
			SetStyle(ControlStyles.DoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.ResizeRedraw | ControlStyles.UserPaint, true);
		}
		#endregion

		#region Methods
		
		protected void Draw(Graphics g)
		{
			Rectangle r = this.DisplayRectangle;
			// Digits start 5 pixels from the left and are centred vertically. At the default
			// 48-pixel height with 24-pixel digits, the top is at 24 - 12 = 12.
			Point pos = new Point(r.Left + 5, r.Top + r.Height / 2 - digits.DigitHeight / 2);
			digits.PaintString(g, pos, Text);

			// PaintBevel draws its right and bottom lines at Location plus Size. Shrinking by one
			// keeps them inside the client area.
			r.Width -= 1;
			r.Height -= 1;
			Painter.PaintBevel(g, bevelStyle, r);
		}
		#endregion

		#region Event handlings
		protected override void OnPaint(PaintEventArgs pe)
		{
			Draw(pe.Graphics);
			base.OnPaint(pe);
		}

		protected override void OnTextChanged(EventArgs e)
		{
			// Text is painted only in OnPaint, so a text change must request a repaint.
			Invalidate();
			base.OnTextChanged (e);
		} 
		#endregion

		#region Properties

		protected override Size DefaultSize
		{
			get
			{
				return new Size(168,48);
			}
		}

		[
		Category("Appearance"), 
		Description("Segment digits"),
		DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
		Browsable(true)
		]
		public PostCodeDisplay Digits
		{
			get
			{
				return digits;
			}
			set
			{
				// Only a different instance triggers a repaint. Property changes made on the
				// current PostCodeDisplay do not pass through here and request none.
				if (digits != value)
				{
					digits = value;
					Invalidate();
				}
			}
		}
		
		
		[
		Category("Appearance"), DefaultValue(BevelStyles.Flat),
		Description("Style of panel's bevel")
		]
		public BevelStyles BevelStyle
		{
			get
			{
				return bevelStyle;
			}
			set
			{
				if (bevelStyle != value)
				{
					bevelStyle = value; 
					Invalidate();
					OnBevelStyleChanged(new EventArgs());
				}
			}
		}

		#endregion

		#region Events
		/// <summary>
		/// BevelStyleChanged Event invoker method
		/// </summary>
		/// <param name="e">Standart EventArgs Argument</param>
		protected virtual void OnBevelStyleChanged(EventArgs e)
		{
			if (BevelStyleChanged != null)
				BevelStyleChanged(this, e);
		}
		#endregion
	}
}
