/*
 * Base for the magnetic buttons that holds the click, check and dialog-result logic, so subclasses
 * only paint. Mouse and Space-key handlers set the protected Pressed and Highlighted flags, which
 * repaint the control. A release inside the bounds, or a Space key-up, becomes OnClick. OnClick
 * toggles or exclusively sets Checked according to Behaviour, copies DialogResult to the owning
 * form and then raises Click. Most public properties store only changed values, invalidate when
 * they affect drawing and raise their own Changed event. TRIAL is defined here, so the static
 * constructor's ShowNagScreen call is compiled in.
 */
#define TRIAL
using System;
using System.ComponentModel;
using System.Windows.Forms;
using System.Drawing;

namespace JalveVex.Windows.Forms.Magnetic
{
	/// <summary>
	/// Summary description for MagneticButtonBase.
	/// </summary>
	public abstract class MagneticButtonBase : System.Windows.Forms.Control,IButtonControl
	{
		/// <summary>
		/// Runs once, before the first instance of any subclass is created or a static member is
		/// used, so the About dialog blocks at that moment.
		/// </summary>
		static MagneticButtonBase()
		{
			AboutForm.ShowNagScreen();
		}

		DialogResult _dialogResult=DialogResult.None;
		
		[Category("Behavior"), 
		Description("Modal Dialog Result"), 
		DefaultValue(DialogResult.None)]
		public DialogResult DialogResult
		{
			get
			{
				return _dialogResult;
			}
			set
			{
				if(_dialogResult!=value)
				{
					_dialogResult=value;
					OnDialogResultChanged(new EventArgs());
				}
			}
		}

		[Description("Occurs when the DialogResult property changed"), Category("Property Changed")]
		public event EventHandler DialogResultChanged;
		protected virtual void OnDialogResultChanged(EventArgs e)
		{
			if(DialogResultChanged!=null)
			{
				DialogResultChanged(this,e);
			}
		}

		bool _checked=false;
		[Category("Behavior"), 
		DefaultValue(false), 
		Description("Indicate if the button is checked(pressed)")]
		public bool Checked
		{
			get
			{
				return _checked;
			}
			set
			{
				if(_checked!=value)
				{
					_checked=value;
					Invalidate();
					OnCheckedChanged(new EventArgs());
				}
			}
		}
		[Description("Occurs when the Checked property changed"), Category("Property Changed")]
		public event EventHandler CheckedChanged;
		protected virtual void OnCheckedChanged(EventArgs e)
		{
			if(CheckedChanged!=null)
			{
				CheckedChanged(this,e);
			}
		}



		private Text3D text3D=new Text3D();
		[Description("Text 3D effects"), Category("Appearance")]
		public Text3D Text3D
		{
			get
			{
				return text3D;
			}
			set
			{
				if(text3D!=value)
				{
					text3D=value;
					Invalidate();
					OnText3DChanged(new EventArgs());
				}
			}
		}
		[Description("Occurs when the Text3D property changed"), Category("Property Changed")]
		public event EventHandler Text3DChanged;
		protected virtual void OnText3DChanged(EventArgs e)
		{
			if(Text3DChanged!=null)
			{
				Text3DChanged(this,e);
			}
		}

		private ButtonBehaviour behaviour=ButtonBehaviour.Normal;
		[Category("Behavior"), 
		Description("Button's behaviour type"), 
		DefaultValue(ButtonBehaviour.Normal)]
		public ButtonBehaviour Behaviour
		{
			get
			{
				return behaviour;
			}
			set
			{
				if(behaviour!=value)
				{
					behaviour=value;
					Invalidate();
					OnBehaviourChanged(new EventArgs());
				}
			}
		}
		[Description("Occurs when the Behaviour property changed"), Category("Property Changed")]
		public event EventHandler BehaviourChanged;
		protected virtual void OnBehaviourChanged(EventArgs e)
		{
			if(BehaviourChanged!=null)
			{
				BehaviourChanged(this,e);
			}
		}

		private ImageList imageList=null;
		[Description("ImageList shape style"), 
		Category("Appearance"), DefaultValue((string)null)]
		public ImageList ImageList
		{
			get
			{
				return imageList;
			}
			set
			{
				if (imageList!=value) 
				{
					imageList=value;
					Invalidate();
					OnImageListChanged(new EventArgs());
				}
			}
		}

		private Image image=null;
		[Category("Appearance"), 
		Description("Image shape style"),DefaultValue((string)null)]
		public Image Image
		{
			get
			{
				return image;
			}
			set
			{
				if(image!=value)
				{
					image=value;
					Invalidate();
				}
			}
		}
	
	
		[Category("Property Changed"),Description("Occurs when the ImageList property changed")]
		public event EventHandler ImageListChanged;
		protected virtual void OnImageListChanged(EventArgs e)
		{
			if(ImageListChanged!=null)
			{
				ImageListChanged(this,e);
			}
		}

		/// <summary>
		/// The index is not range-checked here; the drawing code skips the image when the index
		/// falls outside the ImageList.
		/// </summary>
		private int imageIndex=0;
		[Category("Appearance"), 
		Description("ImageIndex"),
		DefaultValue(0),
		TypeConverter(typeof(System.Windows.Forms.ImageIndexConverter))]
		public int ImageIndex
		{
			get
			{
				return imageIndex;
			}
			set
			{
				if(imageIndex!=value)
				{
					imageIndex=value;
					Invalidate();
					OnImageIndexChanged(new EventArgs());
				}
			}
		}	
		[Description("Occurs when the ImageIndex property changed"), Category("Property Changed")]
		public event EventHandler ImageIndexChanged;
		protected virtual void OnImageIndexChanged(EventArgs e)
		{
			if(ImageIndexChanged!=null)
			{
				ImageIndexChanged(this,e);
			}
		}

		/// <summary>
		/// A read-only property that exists to carry AboutEditor, so the property grid offers a
		/// button that opens the About dialog; EditorBrowsableState.Never hides it from code
		/// completion.
		/// </summary>
		[EditorAttribute(typeof(AboutEditor),typeof(System.Drawing.Design.UITypeEditor)),
		EditorBrowsableAttribute(EditorBrowsableState.Never)]
		public string About
		{
			get
			{
				return "(c) 2002 controls-vendor.example";
			}
		}


		#region Event Hiding


		/// <summary>
		/// Replaces the inherited event with one whose add and remove do nothing, so handlers
		/// attached through this type are never stored; Browsable(false) keeps it out of the
		/// property grid.
		/// </summary>
		[Browsable(false)] 
		public new event EventHandler DoubleClick
		{ 
			add{}
			remove{} 
		}

		#endregion
			
		bool pressed=false;
		bool highlighted=false;
		/// <summary>
		/// Reads true while the left mouse button or Space is held, or while Checked is set; the
		/// setter changes only the transient flag, so clearing Pressed on a checked button still
		/// reads true.
		/// </summary>
		protected bool Pressed
		{
			get
			{
				return pressed||_checked;
			}
			set
			{
				if(pressed!=value)
				{
					pressed=value;
					Invalidate();
				}
			}
		}
		/// <summary>
		/// A disabled control never reports as highlighted, even with the pointer over it, though
		/// the stored flag keeps following mouse enter and leave.
		/// </summary>
		protected bool Highlighted
		{
			get
			{
				if(Enabled)
					return highlighted;
				else 
					return false;
			}
			set
			{
				if(highlighted!=value)
				{
					highlighted=value;
					Invalidate();
				}
			}
		}



		/// <summary>
		/// Paints the control itself with double buffering and a full repaint on resize;
		/// StandardClick and StandardDoubleClick are off because OnMouseUp raises clicks on its
		/// own.
		/// </summary>
		public MagneticButtonBase()
		{
			SetStyle(ControlStyles.AllPaintingInWmPaint, true);
			SetStyle(ControlStyles.DoubleBuffer, true);
			SetStyle(ControlStyles.ResizeRedraw,true);
			SetStyle(ControlStyles.Selectable,true);
			SetStyle(ControlStyles.SupportsTransparentBackColor,true);
			SetStyle(ControlStyles.UserPaint,true);
			SetStyle(ControlStyles.StandardClick, false);
			SetStyle(ControlStyles.StandardDoubleClick, false);
		}

		/// <summary>
		/// Centres image and text as a group: the image is drawn left of centre by half the text
		/// width, and the text rectangle shifts right by half the image width. For a 100-wide
		/// rectangle at X=0, a 16-pixel image and 40-pixel text, the image starts at 50 - 8 - 20 =
		/// 22 and the centred text moves 8 pixels right.
		/// </summary>
		protected void DrawCaption(Graphics g, Rectangle captionRect)
		{
			StringFormat sf=new StringFormat();
			sf.Alignment=StringAlignment.Center;
			sf.LineAlignment=StringAlignment.Center;

			SizeF strSize=g.MeasureString(Text,Font,captionRect.Size,sf);
			sf.HotkeyPrefix=System.Drawing.Text.HotkeyPrefix.Show;
			
			//Draw Image and Add offset
			int offset=0;

			if (Image!=null)
			{
				int x=captionRect.X+captionRect.Width/2-Image.Size.Width/2 
					- (int)strSize.Width/2;
				int y=captionRect.Y+captionRect.Height/2-Image.Size.Height/2;
				g.DrawImage(Image,x,y);
				offset+=Image.Size.Width/2;
			}
			else
				if ((imageList!=null) && (this.imageIndex>=0) && (this.imageIndex<this.imageList.Images.Count))
			{
				int x=captionRect.X+captionRect.Width/2-imageList.ImageSize.Width/2
					- (int)strSize.Width/2;
				int y=captionRect.Y+captionRect.Height/2-imageList.ImageSize.Height/2;
				imageList.Draw(g,x,y,this.imageIndex);
				offset+=imageList.ImageSize.Width/2;
			}

			//add offset to captionRext and draw text
			captionRect.X+=offset;
			using (Brush brush=new SolidBrush(ForeColor))
				Painter.PaintText3D(g,Text,this.Text3D,Font,brush,captionRect,sf);
			sf.Dispose();
		}

		/// <summary>
		/// Draws a dotted black focus rectangle shrunk by one pixel on the right and bottom so the
		/// whole outline stays inside the client area; nothing is drawn without focus.
		/// </summary>
		protected void DrawSelect(Graphics g)
		{
			if(Focused)
			{
				Rectangle rc=DisplayRectangle;
				rc.Width-=1;
				rc.Height-=1;
				Pen p=new Pen(Color.Black);
				p.Width=1;
				p.DashStyle=System.Drawing.Drawing2D.DashStyle.Dot;
				g.DrawRectangle(p,rc);
				p.Dispose();
			}
		}

		/// <summary>
		/// Focus is taken for any mouse button when TabStop and Enabled are set, but only the left
		/// button sets Pressed.
		/// </summary>
		protected override void OnMouseDown(MouseEventArgs mevent)
		{
			if(TabStop && Enabled) Focus();
			if(mevent.Button==MouseButtons.Left) Pressed=true;
			base.OnMouseDown (mevent);
		}

		protected override void OnMouseUp(MouseEventArgs mevent)
		{
			if(mevent.Button==MouseButtons.Left)
			{
				if(Pressed)
				{
					Pressed=false;
					// A release counts only when the pointer is still within the control, edges
					// included; a Clicks value above 1 goes to OnDoubleClick instead of OnClick.
					if((mevent.X>=0 && mevent.X<=Width)&&(mevent.Y>=0 && mevent.Y<=Height))
						if(mevent.Clicks==1)OnClick(EventArgs.Empty);
						else OnDoubleClick(EventArgs.Empty);
				}
			}
			base.OnMouseUp (mevent);
		}

		protected override void OnMouseEnter(EventArgs e)
		{
			Highlighted=true;
			base.OnMouseEnter (e);
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			Highlighted=false;
			base.OnMouseLeave (e);
		}
		
		/// <summary>
		/// A disabled control ignores every click, including those from PerformClick, Space and
		/// mnemonics.
		/// </summary>
		protected override void OnClick(EventArgs e)
		{
			if(Enabled)
			{
				if(Behaviour==ButtonBehaviour.CheckBox) Checked=!Checked;
				// Radio behaviour checks this button and unchecks every other MagneticButtonBase
				// in the same parent, whatever that sibling's own Behaviour is.
				if(Behaviour==ButtonBehaviour.RadioButton) 
				{
					Checked=true;
					if(Parent!=null)
					{
						foreach(Control c in Parent.Controls)
							if(c!=this && c is MagneticButtonBase)
								((MagneticButtonBase)c).Checked=false;
					}
				}
				// Like a standard button, hand DialogResult to the form, which closes a modal dialog.
				Form form=FindForm();
				// DialogResult.None is copied as well, and that value leaves a modal form open.
				if(form!=null) form.DialogResult=DialogResult;
				base.OnClick (e);
			}
		}




		protected override void OnEnter(EventArgs e)
		{
			Invalidate();
			base.OnEnter (e);
		}

		protected override void OnLeave(EventArgs e)
		{
			Invalidate();
			base.OnLeave (e);
		}

		/// <summary>
		/// Space counts as an input key only while the control is enabled, so the key reaches
		/// OnKeyDown instead of being handled as a dialog key.
		/// </summary>
		protected override	bool IsInputKey(Keys keyData)
		{
			return (Enabled && (keyData==Keys.Space));
		}

    	protected override void OnKeyDown(KeyEventArgs e)
		{
			if(Enabled && e.KeyData==Keys.Space) Pressed=true;
			base.OnKeyDown (e);
		}
		/// <summary>
		/// Releasing Space clicks without checking that a matching key-down set Pressed.
		/// </summary>
		protected override void OnKeyUp(KeyEventArgs e)
		{
			if(Enabled && e.KeyData==Keys.Space)
			{
				Pressed=false;
				OnClick(new EventArgs());
			}
			base.OnKeyUp (e);
		}

	
		protected override void OnTextChanged(EventArgs e)
		{
			Invalidate();
			base.OnTextChanged (e);
		}
	

		/// <summary>
		/// Default-button notification is ignored, so being made a form's AcceptButton changes
		/// nothing in how the control draws.
		/// </summary>
		void IButtonControl.NotifyDefault(bool value)
		{
		}

		/// <summary>
		/// Goes through OnClick, so it also toggles Checked and sets the form's DialogResult, and
		/// it does nothing while the control is disabled.
		/// </summary>
		public void PerformClick()
		{
			OnClick(new EventArgs());
		}

		/// <summary>
		/// A mnemonic character matching the &amp;-marked letter in Text clicks the button and
		/// reports the key as handled; any other character is passed on.
		/// </summary>
		protected override bool ProcessMnemonic(char charCode)
		{
			if (IsMnemonic(charCode, Text))
			{
				OnClick (EventArgs.Empty);
				return true;
			}
			return false;
		}

		protected override CreateParams CreateParams
		{
			get
			{
				CreateParams ret = base.CreateParams;
				ret.Style |= 0x80;
				return ret;
			}
		}
	}
}
