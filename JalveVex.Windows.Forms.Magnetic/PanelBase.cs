using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace JalveVex.Windows.Forms.Magnetic
{
	/// <summary>
	/// Container with a caption strip that can collapse to the caption and expand back to
	/// ExpandSize. Base class for MagneticGroupBox and MagneticPanel.
	/// </summary>
	public abstract class PanelBase : Panel
	{
		BevelStyles bevelStyle = BevelStyles.FrameLowered;
		bool allowCollapse = true;
		bool isCollapsed = false;
		Size expandSize = new Size(200, 100);

		public PanelBase()
		{
			SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.DoubleBuffer | ControlStyles.ResizeRedraw |
				ControlStyles.UserPaint | ControlStyles.SupportsTransparentBackColor, true);
		}

		[Category("Appearance"), DefaultValue(BevelStyles.FrameLowered), Description("Style of panel's bevel")]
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

		[Category("Property Changed"), Description("Occurs when the BevelStyle property changed")]
		public event EventHandler BevelStyleChanged;
		protected virtual void OnBevelStyleChanged(EventArgs e)
		{
			if (BevelStyleChanged != null)
				BevelStyleChanged(this, e);
		}

		/// <summary>
		/// Shows the collapse box in the caption; a click on it toggles IsCollapsed.
		/// </summary>
		[Category("Behavior"), DefaultValue(true), Description("Allow the panel to collapse to its caption")]
		public bool AllowCollapse
		{
			get
			{
				return allowCollapse;
			}
			set
			{
				if (allowCollapse != value)
				{
					allowCollapse = value;
					Invalidate();
					OnAllowCollapseChanged(new EventArgs());
				}
			}
		}

		[Category("Property Changed"), Description("Occurs when the AllowCollapse property changed")]
		public event EventHandler AllowCollapseChanged;
		protected virtual void OnAllowCollapseChanged(EventArgs e)
		{
			if (AllowCollapseChanged != null)
				AllowCollapseChanged(this, e);
		}

		/// <summary>
		/// Collapsing shrinks the height to the caption; expanding gives back ExpandSize.
		/// </summary>
		[Category("Appearance"), DefaultValue(false), Description("Panel is collapsed to its caption")]
		public bool IsCollapsed
		{
			get
			{
				return isCollapsed;
			}
			set
			{
				if (isCollapsed != value)
				{
					isCollapsed = value;
					if (isCollapsed)
						Height = GetCaptionHeight();
					else
						Size = expandSize;
					Invalidate();
					OnIsCollapsedChanged(new EventArgs());
				}
			}
		}

		[Category("Property Changed"), Description("Occurs when the IsCollapsed property changed")]
		public event EventHandler IsCollapsedChanged;
		protected virtual void OnIsCollapsedChanged(EventArgs e)
		{
			if (IsCollapsedChanged != null)
				IsCollapsedChanged(this, e);
		}

		[Category("Layout"), DefaultValue(typeof(Size), "200, 100"), Description("Size of the expanded panel")]
		public Size ExpandSize
		{
			get
			{
				return expandSize;
			}
			set
			{
				if (expandSize != value)
				{
					expandSize = value;
					OnExpandSizeChanged(new EventArgs());
				}
			}
		}

		[Category("Property Changed"), Description("Occurs when the ExpandSize property changed")]
		public event EventHandler ExpandSizeChanged;
		protected virtual void OnExpandSizeChanged(EventArgs e)
		{
			if (ExpandSizeChanged != null)
				ExpandSizeChanged(this, e);
		}

		protected int GetCaptionHeight()
		{
			return 20;
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			// The collapse box spans x 8..18 and y 5..15 of the caption.
			if (AllowCollapse && e.Button == MouseButtons.Left && e.X >= 8 && e.X <= 18 && e.Y >= 5 && e.Y <= 15)
				IsCollapsed = !IsCollapsed;
			base.OnMouseDown(e);
		}

		protected override void OnTextChanged(EventArgs e)
		{
			Invalidate();
			base.OnTextChanged(e);
		}
	}
}
