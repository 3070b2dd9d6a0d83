using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Design;
using System.Windows.Forms;
using System.Windows.Forms.Design;
using Xunit;

namespace JalveVex.Windows.Forms.Magnetic.Tests
{
	public class ButtonTests
	{
		static readonly Func<MagneticButtonBase>[] Kinds =
		{
			() => new ShapeButton(), () => new Shape3DButton(), () => new Push3DButton(),
			() => new ShadowButton(), () => new RadioButton(), () => new LabelButton()
		};

		static T Make<T>(Func<T> create) where T : Control
		{
			T button = Nag.Behind(create);
			button.Size = new Size(80, 40);
			button.Text = "Go";
			return button;
		}

		/// <summary>The property grid's side of the About property: it shows the editor's form modally.</summary>
		class Grid : ITypeDescriptorContext, IWindowsFormsEditorService
		{
			public object Instance { get; set; }
			public object GetService(Type t) => t == typeof(IWindowsFormsEditorService) ? this : null;
			public DialogResult ShowDialog(Form form) => form.ShowDialog();
			public IContainer Container => null;
			public PropertyDescriptor PropertyDescriptor => null;
			public void OnComponentChanged() { }
			public bool OnComponentChanging() => true;
			public void CloseDropDown() { }
			public void DropDownControl(Control control) { }
		}

		[Fact]
		public void AboutBoxOpensOnceForAllButtonsAndAgainFromItsEditor()
		{
			foreach (var kind in Kinds) Make(kind);
			Assert.Equal(1, Nag.Seen);
			ShapeButton button = Make(() => new ShapeButton());
			UITypeEditor editor = (UITypeEditor)TypeDescriptor.GetProperties(button)["About"].GetEditor(typeof(UITypeEditor));
			Grid grid = new Grid { Instance = button };
			Nag.Behind(() => editor.EditValue(grid, grid, button.About));
			Assert.Equal(2, Nag.Seen);
		}

		[Fact]
		public void EveryButtonPaintsInEachFlatAndFaceStyle()
		{
			foreach (var kind in Kinds)
			{
				MagneticButtonBase button = Make(kind);
				Assert.True(Nag.Drawn(button) > 0, button.GetType().Name);
				if (!(button is ShapeButtonBase shaped)) continue;
				foreach (FlatStyle3D flat in Enum.GetValues(typeof(FlatStyle3D)))
					foreach (ButtonFaceStyle face in Enum.GetValues(typeof(ButtonFaceStyle)))
					{
						shaped.FlatStyle = flat;
						shaped.FaceStyle = face;
						Assert.True(Nag.Drawn(button) > 0, button.GetType().Name + " " + flat + " " + face);
					}
			}
		}

		[Fact]
		public void MouseAndSpacePressAndClick()
		{
			ShapeButton button = Make(() => new ShapeButton());
			int clicks = 0;
			button.Click += delegate { clicks++; };
			Nag.Click(button, 10, 10);
			Assert.Equal(1, clicks);
			Nag.Click(button, 10, 10, MouseButtons.Right);
			Nag.Call(button, "OnMouseDown", new MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0));
			Nag.Call(button, "OnMouseUp", new MouseEventArgs(MouseButtons.Left, 1, 200, 10, 0));
			Assert.Equal(1, clicks);
			Nag.Call(button, "OnKeyDown", new KeyEventArgs(Keys.Space));
			Nag.Call(button, "OnKeyUp", new KeyEventArgs(Keys.Space));
			Assert.Equal(2, clicks);
		}

		[Fact]
		public void CheckBoxTogglesAndRadioButtonUnchecksItsSiblings()
		{
			ShapeButton box = Make(() => new ShapeButton());
			box.Behaviour = ButtonBehaviour.CheckBox;
			Nag.Click(box, 10, 10);
			Assert.True(box.Checked);
			Nag.Click(box, 10, 10);
			Assert.False(box.Checked);

			Panel group = new Panel();
			MagneticButtonBase[] radios = { Make(() => new RadioButton()), Make(() => new Shape3DButton()), Make(() => new ShadowButton()) };
			foreach (MagneticButtonBase radio in radios)
			{
				radio.Behaviour = ButtonBehaviour.RadioButton;
				group.Controls.Add(radio);
			}
			radios[0].Checked = true;
			Nag.Click(radios[2], 10, 10);
			Assert.Equal(new[] { false, false, true }, Array.ConvertAll(radios, r => r.Checked));
		}

		[Fact]
		public void ImageAndImageListImagesAreDrawn()
		{
			Bitmap green = new Bitmap(16, 16);
			using (Graphics g = Graphics.FromImage(green)) g.Clear(Color.FromArgb(12, 200, 34));
			ImageList list = new ImageList { ColorDepth = ColorDepth.Depth32Bit };
			list.Images.Add(green);
			foreach (var kind in Kinds)
			{
				MagneticButtonBase button = Make(kind);
				Func<int> greens = () => Nag.Count(Nag.Paint(button), p => p.ToArgb() == Color.FromArgb(12, 200, 34).ToArgb());
				button.ImageList = list;
				button.ImageIndex = 1;
				Assert.True(greens() == 0, button.GetType().Name);
				button.ImageIndex = -1;
				Assert.True(greens() == 0, button.GetType().Name + " no image");
				button.ImageIndex = 0;
				Assert.True(greens() > 100, button.GetType().Name + " ImageList");
				button.ImageList = null;
				button.Image = green;
				Assert.True(greens() > 100, button.GetType().Name + " Image");
			}
		}

		[Fact]
		public void AClickHandsDialogResultToTheForm()
		{
			Form form = new Form();
			ShadowButton button = Make(() => new ShadowButton());
			button.DialogResult = DialogResult.Cancel;
			form.Controls.Add(button);
			Nag.Click(button, 10, 10);
			Assert.Equal(DialogResult.Cancel, form.DialogResult);
		}

		[Fact]
		public void ADesignerSavesPressShadowDepthOnlyWhenItDiffersFromTheInitialValue()
		{
			ShadowButton button = Make(() => new ShadowButton());
			PropertyDescriptor depth = TypeDescriptor.GetProperties(button)["PressShadowDepth"];
			Assert.False(depth.ShouldSerializeValue(button));
			button.PressShadowDepth = 5;
			Assert.True(depth.ShouldSerializeValue(button));
		}
	}
}
