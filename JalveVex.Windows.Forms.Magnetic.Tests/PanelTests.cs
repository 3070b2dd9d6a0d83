using System.Drawing;
using System.Windows.Forms;
using Xunit;

namespace JalveVex.Windows.Forms.Magnetic.Tests
{
	public class PanelTests
	{
		static PanelBase[] Panels()
		{
			return new PanelBase[] { new MagneticGroupBox(), new MagneticPanel() };
		}

		[Fact]
		public void AClickOnTheCaptionBoxCollapsesAndExpands()
		{
			foreach (PanelBase panel in Panels())
			{
				panel.ExpandSize = new Size(180, 120);
				panel.Size = panel.ExpandSize;
				Nag.Click(panel, 13, 10);
				Assert.True(panel.IsCollapsed);
				Assert.Equal(20, panel.Height);
				Assert.True(Nag.Drawn(panel) > 0);
				Nag.Click(panel, 13, 10);
				Assert.False(panel.IsCollapsed);
				Assert.Equal(new Size(180, 120), panel.Size);
			}
		}

		[Fact]
		public void NoCollapseWhenNotAllowedOrOutsideTheBox()
		{
			foreach (PanelBase panel in Panels())
			{
				panel.Size = new Size(180, 120);
				Nag.Click(panel, 13, 10, MouseButtons.Right);
				Nag.Click(panel, 60, 60);
				panel.AllowCollapse = false;
				Nag.Click(panel, 13, 10);
				Assert.False(panel.IsCollapsed);
				Assert.Equal(new Size(180, 120), panel.Size);
			}
		}
	}
}
