/*
 * Lists the shapes a button can take. The Editor attribute makes the property grid show
 * ShapeEditor previews for them.
 */
namespace JalveVex.Windows.Forms.Magnetic
{
	using System.Drawing.Design;
	using System.ComponentModel;
	
	[Editor( typeof( ShapeEditor ), typeof( UITypeEditor ) )]
	public enum ShapeKinds
	{
		Rectangle,
		RoundedRectangle,
		Ellipse,
		Diamond,

		UpArrow, 
		DownArrow, 
		LeftArrow, 
		RightArrow,

		UpRectArrow,
		DownRectArrow, 
		LeftRectArrow,
		RightRectArrow,

		UpTriangle,
		DownTriangle, 
		LeftTriangle, 
		RightTriangle,

		Octagon,
		Parallelogram,

		Star4,
		Star5,
		Star6,
		Star8,
		Heart,
		Lightning,
		Lens,
		Pin,
		Hexogon,
		Hexogon2,
		Octogon2,
		RoundTriangle,
		Weel,
		Trapezia,
		Prism,
		House,
		Donut,

		/// <summary>
		/// These aliases take explicit existing values, so they do not shift the numbering. Round
		/// and Ellipse are the same value, and so are the other pairs.
		/// </summary>
		Round = Ellipse,
		RoundRectangle = RoundedRectangle,
		ArrowLeft = LeftArrow,
		ArrowRight = RightArrow,
		Octogon = Octagon
	}
}
