namespace JalveVex.Windows.Forms.Magnetic
{
	using System.Drawing.Design;
	using System.ComponentModel;
	
	/// <summary>
	/// Gives each shape a drawn preview in the property grid through ShapeEditor.
	/// </summary>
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
		Parallelogram
	}
}
