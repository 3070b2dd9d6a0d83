using System;
using System.Drawing;
using System.Windows.Forms;
using System.Drawing.Drawing2D;
using System.Windows.Forms.Design;
using System.ComponentModel;


namespace JalveVex.Windows.Forms.Magnetic
{
	#region Push3DButton
	/// <summary>
	/// Summary description for Push3DButton.
	/// </summary>
	[ToolboxBitmap(typeof(Push3DButton))]
	public class Push3DButton : JalveVex.Windows.Forms.Magnetic.ShapeButtonBase
	{
		#region Push3DButton Members

		private int pushDepth = 5;

		/// <summary>
		/// Gets and sets width of button's border in pressed state 
		/// </summary>
		[DefaultValue(5), Category("Appearance"), Description("Width of button's border in pressed state")]
		public int PushDepth
		{
			get {return pushDepth;}
			set 
			{	
				if(pushDepth != value)
				{
					pushDepth = value;
					Invalidate();
					OnPushDepthChanged(new EventArgs());
				}
			}
		}

		
		/// <summary>
		/// Occurs when the PushDepth property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the PushDepth property changed")]
		public event System.EventHandler PushDepthChanged;
		/// <summary>
		/// Вызывается при возникновении события PushDepthChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnPushDepthChanged(System.EventArgs e)
		{
			if(PushDepthChanged != null) PushDepthChanged(this, e);
		}


		/// <summary>
		/// Вызывается когда поверхность контрола должна быть перерисована
		/// </summary>
		/// <param name="pe">A PaintEventArgs that contains the event data</param>
		protected override void OnPaint(System.Windows.Forms.PaintEventArgs pe)
		{
			// обязательно вызывать базовый метод, потому что он перерисовывает задний фон.
			base.OnPaint (pe);
			Draw(pe.Graphics, pe.ClipRectangle);
		}
	

		/// <summary>
		/// Draws a button.
		/// </summary>
		/// <param name="g">A Graphics to draw.</param>
		/// <param name="r">Control rectangle</param>
		protected void Draw(Graphics g, Rectangle r)
		{
			// Start from DisplayRectangle shrunk by one pixel so the right and bottom border
			// strokes stay inside the control; a 96x40 control gives a 95x39 shape.
			Rectangle m = DisplayRectangle;
			m.Width -= 1;
			m.Height -= 1;

			// The container keeps the smoothing mode and the clip set below from reaching
			// DrawCaption, which runs after EndContainer.
			GraphicsContainer container = g.BeginContainer();

			// set soft edges 
			g.SmoothingMode = SmoothingMode.AntiAlias;

			// A flat button that is neither pressed nor highlighted draws no face at all, only its
			// caption and the selection mark.
			if(FlatStyle == FlatStyle3D.Normal || Pressed || Highlighted)  //если нужно нарисовать 3Д нажатую кнопку, или если она выбрана
			{
				if(!Pressed) // рисуем Normal button face
				{
					Painter.FillShapeButton(g, m, FaceStyle, Shape, GetColor(), false);
					Painter.DrawShape(g, m, Shape, GetBorderColor());
				}
				else // рисуем 3Д кнопку
				{
					// The whole shape is first filled dark gray; once the face is shifted, this
					// fill shows through as the pushed-in border along the top and left.
					Painter.FillShape(g, m, Shape, Brushes.DimGray);

					GraphicsPath p = ShapeGenerator.GenerateShape(Shape, m);
					// Clipping to the unshifted shape trims the shifted face, so it cannot spill
					// past the right and bottom edges.
					g.SetClip(p);
					p.Dispose();

					// draw
					m.X += pushDepth; m.Y += pushDepth; //displacement rectangle	
					Painter.FillShapeButton(g, m, FaceStyle, Shape, GetColor(), false);
					Painter.DrawShape(g, m, Shape, GetBorderColor());
				}
			}
			
			g.EndContainer(container);
			// Called after EndContainer, so the caption is drawn without the clip and antialiasing
			// set above.
			DrawCaption(g, m);

			if(FlatStyle == FlatStyle3D.Flat)
				DrawSelect(g);
		}

		#endregion Push3DButton Members
	}
	#endregion Push3DButton
}
