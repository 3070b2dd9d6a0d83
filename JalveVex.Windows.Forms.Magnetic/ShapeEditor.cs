/*
 * Gives the property grid a preview of a ShapeKinds value: a black box with the chosen shape
 * filled in yellow inside it.
 */
namespace JalveVex.Windows.Forms.Magnetic
{
	using System.Drawing;
	using System.Drawing.Drawing2D;
	using System.ComponentModel;
	using System.Drawing.Design;

	class ShapeEditor : UITypeEditor
	{
		public override bool GetPaintValueSupported( ITypeDescriptorContext context )
		{
			return true;
		}

		public override void PaintValue( PaintValueEventArgs e ) 
		{
			Rectangle	r;
			GraphicsPath	path;

			r = e.Bounds; 
			e.Graphics.FillRectangle( Brushes.Black, r );
			// A one-pixel inset leaves a black frame. Bounds of 0,0,20,13 become 1,1,18,11.
			r.X++; r.Y++; r.Width -= 2; r.Height -= 2;
			path = ShapeGenerator.GenerateShape( (ShapeKinds)e.Value, r );
			e.Graphics.FillPath( Brushes.Yellow, path );
			// The path owns GDI+ resources, so it is released after each paint.
			path.Dispose();
		}

	}
}
