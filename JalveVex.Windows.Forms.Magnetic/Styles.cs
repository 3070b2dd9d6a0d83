/*
 * Enumerations that pick bevel, radio button, flat, behaviour, face and panel marker styles for
 * the controls.
 */
namespace JalveVex.Windows.Forms.Magnetic
{
	using System;

	public enum BevelStyles
	{
		None, 
		Flat, 
		Single, 
		Double, 
		Raised, 
		Lowered, 
		DoubleRaised, 
		DoubleLowered,
		FrameRaised, 
		FrameLowered,
		Z,
		Tab,
		Vertical,
		Horizontal,
		Etched,
		Real,
		RaisedInner,
		BumpInner,
		Box
	}

	public enum RadioButtonStyle
	{ 
		Static, 
		UpDown,
		SingleState,
		Flat,
		Diamond
	}

	public enum FlatStyle3D
	{ 
		Normal, 
		Flat,
		NoBorder
	}

	public enum ButtonBehaviour
	{ 
		Normal, 
		CheckBox, 
		RadioButton,
		/// <summary>
		/// AutoCheck equals RadioButton and Switch equals CheckBox, so a switch statement cannot
		/// use both names of a pair as case labels.
		/// </summary>
		AutoCheck = RadioButton,
		Switch = CheckBox
	}

	public enum ButtonFaceStyle
	{ 
		Flat, 
		Gradient, 
		Gradient3D,
		/// <summary>
		/// Color is Flat and Angular is Gradient under other names.
		/// </summary>
		Color = Flat,
		Angular = Gradient
	}

	public enum PanelMarkerStyle
	{ 
		None, 
		Arrow,
		PlusMinus,
		FourCorners,
		Center,
		Round
	}
}
