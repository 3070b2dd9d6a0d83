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
		FrameLowered
	}

	public enum RadioButtonStyle
	{ 
		Static, 
		UpDown 
	}

	/// <summary>
	/// Flat hides a button's face until it is highlighted or pressed.
	/// </summary>
	public enum FlatStyle3D
	{ 
		Normal, 
		Flat 
	}

	/// <summary>
	/// CheckBox and RadioButton behaviours let a button stay in the pressed state.
	/// </summary>
	public enum ButtonBehaviour
	{ 
		Normal, 
		CheckBox, 
		RadioButton 
	}

	public enum ButtonFaceStyle
	{ 
		Flat, 
		Gradient, 
		Gradient3D 
	}

	public enum PanelMarkerStyle
	{ 
		None, 
		Arrow,
		PlusMinus 
	}
}
