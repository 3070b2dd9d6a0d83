using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using System.ComponentModel;
using System.Drawing.Design;
using System.Windows.Forms.Design;


namespace JalveVex.Windows.Forms.Magnetic
{
	/// <summary>
	/// Summary description for ShadowButton.
	/// </summary>
	[ToolboxBitmap(typeof(ShadowButton))]
	public class ShadowButton : ShapeButtonBase
	{
		#region ShadowButton Members

		private int shadowDepth = 5;
		/// <summary>
		/// Gets and sets the depth of the shadow.
		/// </summary>
		[Category("Appearance"), Description("Gets and sets the depth of the shadow."), DefaultValue(5)]
		public int ShadowDepth
		{
			get {return shadowDepth;}
			set
			{
				if(shadowDepth != value)
				{
					shadowDepth = value;
					Invalidate();
					OnShadowDepthChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the ShadowDepth property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the ShadowDepth property changed")]
		public event System.EventHandler ShadowDepthChanged;
		/// <summary>
		/// Вызывается при возникновении события ShadowDepthChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnShadowDepthChanged(System.EventArgs e)
		{
			if(ShadowDepthChanged != null) ShadowDepthChanged (this, e);
		}

		private int pressShadowDepth = 3;
		/// <summary>
		/// Gets and sets the depth of the shadow for press state.
		/// </summary>
		[Category("Appearance"), Description("Gets and sets the depth of the shadow for press state."), DefaultValue(3)]
		public int PressShadowDepth
		{
			get {return pressShadowDepth;}
			set
			{
				if(pressShadowDepth != value)
				{
					pressShadowDepth = value;
					Invalidate();
					OnPressShadowDepthChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the PressShadowDepth property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the PressShadowDepth property changed")]
		public event System.EventHandler PressShadowDepthChanged;

		/// <summary>
		/// Вызывается при возникновении события PressShadowDepthChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnPressShadowDepthChanged(System.EventArgs e)
		{
			if(PressShadowDepthChanged != null) PressShadowDepthChanged (this, e);
		}

		private System.Drawing.Color shadowColor = Color.DarkGray;
		/// <summary>
		/// Gets and sets shadow's color
		/// </summary>
		[DefaultValue(typeof(System.Drawing.Color), "DarkGray"), Description("Shadow button color"), Category("Appearance")]
		public Color ShadowColor
		{
			get {return shadowColor;}
			set
			{
				if(shadowColor != value)
				{
					shadowColor = value;
					Invalidate();
					OnShadowColorChanged(new EventArgs());
				}
			}
		}

		/// <summary>
		/// Occurs when the ShadowColor property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the ShadowColor property changed")]
		public event System.EventHandler ShadowColorChanged;
		/// <summary>
		/// Вызывается при возникновении события ShadowColorChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnShadowColorChanged(System.EventArgs e)
		{
			if(ShadowColorChanged != null) ShadowColorChanged (this, e);
		}



		private System.Drawing.Color shadowHighlightColor = Color.SlateGray;
		/// <summary>
		/// Gets and sets button's shadowHighlightColor 
		/// </summary>
		[Category("Appearance"), DefaultValue(typeof(System.Drawing.Color), "SlateGray"), Description("ShadowHighlight button color")]
		public Color ShadowHighlightColor
		{
			get{return shadowHighlightColor;}
			set
			{
				if(shadowHighlightColor != value)
				{
					shadowHighlightColor = value;
					Invalidate();
					OnShadowHighlightColorChanged(new EventArgs());
				}
			}
		}


		/// <summary>
		/// Occurs when the ShadowHighlightColor property changed
		/// </summary>
		[Category("Property Changed")]
		[Description("Occurs when the ShadowHighlightColor property changed")]
		public event System.EventHandler ShadowHighlightColorChanged;
		/// <summary>
		/// Вызывается при возникновении события ShadowHighlightColorChanged
		/// </summary>
		/// <param name="e">EventArgs</param>
		protected virtual void OnShadowHighlightColorChanged(System.EventArgs e)
		{
			if(ShadowHighlightColorChanged != null) ShadowHighlightColorChanged (this, e);
		}


		/// <summary>
		/// Returns the shadow color for the current state
		/// </summary>
		private Color GetShadowColor()
		{
			// Highlighted is the only state that changes the shadow colour; pressed and disabled
			// states use ShadowColor.
			if(Highlighted)
				return ShadowHighlightColor;
			else return ShadowColor;
		}


		/// <summary>
		/// Fill shadow 
		/// </summary>
		private void DrawShadow(Graphics g, Rectangle rect) => Painter.FillShape(g, rect, Shape, GetShadowColor());


		/// <summary>
		/// Outputs button's shadows and face.
		/// </summary>
		/// <param name="g">A Graphics that draws the face.</param>
		private void DrawFace(Graphics g)
		{
			// Shrink by one pixel so the border strokes stay inside the control.
			Rectangle s = DisplayRectangle;
			s.Width -= 1; s.Height -= 1;
			
			Rectangle faceRect = s;
			// The face is smaller than the control by shadowDepth, leaving room for the shadow at
			// the bottom right; 95x39 with depth 5 gives a 90x34 face.
			faceRect.Width -= shadowDepth; faceRect.Height -= shadowDepth;

			Rectangle shadowRect = faceRect;
			// The shadow is the same size as the face, shifted down and right by shadowDepth; with
			// depth 5 it sits at (5,5).
			shadowRect.X += shadowDepth; shadowRect.Y += shadowDepth;

			if(Pressed)
			{
				// When pressed, the face moves toward the shadow by pressShadowDepth; the defaults
				// 3 and 5 leave a 2-pixel strip of shadow showing. A value equal to shadowDepth
				// covers the shadow completely.
				faceRect.X += pressShadowDepth; 
				faceRect.Y += pressShadowDepth;
			}

			//soft edges
			g.SmoothingMode = SmoothingMode.HighQuality;

			// Unlike Push3DButton, a pressed flat button that is not highlighted draws no shadow
			// or face here.
			if(FlatStyle == FlatStyle3D.Normal || Highlighted)// если 3д button face, или при выборе
			{
				// Draw the shadow first so the face is painted over it.
				DrawShadow(g, shadowRect);
				DrawShape(g, faceRect, false);
			}
					
			// The caption follows the face rectangle, so it moves when the button is pressed.
			DrawCaption(g, faceRect);

			g.SmoothingMode = SmoothingMode.Default;
			if(FlatStyle == FlatStyle3D.Flat) DrawSelect(g);
		}

		/// <summary>
		/// Вызывается когда поверхность контрола должна быть перерисована
		/// </summary>
		/// <param name="pe">A PaintEventArgs that contains the event data</param>
		protected override void OnPaint(System.Windows.Forms.PaintEventArgs pe)
		{
			// Here the face is drawn before base.OnPaint, the reverse of the other two buttons, so
			// anything the base paints goes on top of the face.
			DrawFace(pe.Graphics);
			base.OnPaint(pe);
		}

		#endregion ShadowButton Members
	}
}
