using System;
using System.ComponentModel; // needed for Category's

namespace dorronor.Utils
{
	/// <summary>
	/// Die Verwendung des PosAbsRelative structs dient zum Speichern der Lage eines Objektes relativ zu einer gegebenen
	/// absoluten 6DOF Position (siehe PosAbs). Statt absolut geht man relativ vor.
	/// 
	/// Die Lage eines Objektes beinhaltet eine Angabe der Distanz und eines Heading Winkels (von der Referenzposition
	/// zum Relativobjekt hergeleitet). Dazu kommen die Differenzen von Höhe, Heading, Pitch und Bank,
	/// jeweils relativ zur absoluten Referenzkoordinate.
	/// </summary>
	[System.Diagnostics.DebuggerDisplay("DistFt={DistanceInFt}, DistHeading={DistanceHeading}, DiffAltFt={DiffAltutideInFt}, DiffHead={DiffHeading}, DiffPitch={DiffPitch}, DiffBank={DiffBank}")]
	[Serializable]
	public struct PosAbsRelative
	{
		/// <summary>
		/// internal variable
		/// </summary>
		private double _distanceInFt;

		/// <summary>
		/// internal variable
		/// </summary>
		private double _distanceHeading;

		/// <summary>
		/// internal variable
		/// </summary>
		private double _diffAltutideInFt;

		/// <summary>
		/// internal variable
		/// </summary>
		private double _diffHeading;

		/// <summary>
		/// internal variable
		/// </summary>
		private double _diffPitch;

		/// <summary>
		/// internal variable
		/// </summary>
		private double _diffBank;


		/// <summary>
		/// konstruiert ein PosAbsRelative struct
		/// </summary>
		/// <param name="pDistanceInFt"></param>
		/// <param name="pDistanceHeading"></param>
		/// <param name="pDiffAltutideInFt"></param>
		/// <param name="pDiffHeading"></param>
		/// <param name="pDiffPitch"></param>
		/// <param name="pDiffBank"></param>
		public PosAbsRelative(double pDistanceInFt, double pDistanceHeading, double pDiffAltutideInFt, double pDiffHeading, double pDiffPitch, double pDiffBank)
		{
			// Stored as given. GCGetDiffPosAbs fills this struct with normalized angles, and
			// GCAddPosAbsRelative normalizes again when the diffs are applied.
			_distanceInFt = pDistanceInFt;
			_distanceHeading = pDistanceHeading;
			_diffAltutideInFt = pDiffAltutideInFt;
			_diffHeading = pDiffHeading;
			_diffPitch = pDiffPitch;
			_diffBank = pDiffBank;
		}

		/// <summary>
		/// The distance from reference lon lat to the relative position's lon lat
		/// </summary>
		[Category("Data")]
		public double DistanceInFt
		{
			get
			{
				return _distanceInFt;
			}
			set
			{
				// The distance is in feet. Both GCGetDiffPosAbs and GCAddPosAbsRelative treat it
				// as feet.
				this._distanceInFt = value;
			}
		}

		/// <summary>
		/// the bearing from the reference coordinate to the relative position's lon lat
		/// </summary>
		[Category("Data")]
		public double DistanceHeading
		{
			get
			{
				return _distanceHeading;
			}
			set
			{
				// Measured relative to the reference heading, not to north. GCAddPosAbsRelative
				// adds the reference heading back before it moves the point.
				this._distanceHeading = value;
			}
		}

		/// <summary>
		/// altitude difference in feet of the relative position to our reference absolute position
		/// </summary>
		[Category("Data")]
		public double DiffAltutideInFt
		{
			get
			{
				return _diffAltutideInFt;
			}
			set
			{
				this._diffAltutideInFt = value;
			}
		}

		/// <summary>
		/// heading difference of the absolute reference position (relative heading = 0)
		/// to our relative position
		/// </summary>
		[Category("Data")]
		public double DiffHeading
		{
			get
			{
				return _diffHeading;
			}
			set
			{
				this._diffHeading = value;
			}
		}

		/// <summary>
		/// pitch difference of the absolute reference position (relative pitch = 0)
		/// to our relative position
		/// </summary>
		[Category("Data")]
		public double DiffPitch
		{
			get
			{
				return _diffPitch;
			}
			set
			{
				this._diffPitch = value;
			}
		}

		/// <summary>
		/// bank difference of the absolute reference position (relative bank = 0)
		/// to our relative position
		/// </summary>
		[Category("Data")]
		public double DiffBank
		{
			get
			{
				return _diffBank;
			}
			set
			{
				this._diffBank = value;
			}
		}
	}
}
