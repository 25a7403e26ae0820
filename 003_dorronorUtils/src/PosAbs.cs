using System.ComponentModel; // needed for Category's

namespace dorronor.Utils
{
	/// <summary>
	/// holds our standard data structures represetning an absolute position
	/// </summary>
	[System.Diagnostics.DebuggerDisplay("lat={Latitude}, lon={Longitude}, head={Heading}, altFt={Altitude}, pitch={Pitch}, bank={Bank}")]
	public struct PosAbs
	{
		// internal variable
		private double _latitude;
		private double _longitude;
		private double _heading;
		private double _altitude;
		private double _pitch;
		private double _bank;

		/// <summary>
		/// konstruiert eine absoluten Positionsdatatype
		/// </summary>
		/// <param name="pLatitude"></param>
		/// <param name="pLongitude"></param>
		/// <param name="pHeading"></param>
		/// <param name="pAltitude"></param>
		/// <param name="pPitch"></param>
		/// <param name="pBank"></param>
		public PosAbs(double pLatitude, double pLongitude, double pHeading, double pAltitude, double pPitch, double pBank)
		{
			// Stored as given. No field is normalized here. Altitude is in feet, as the debugger
			// display label altFt shows.
			_latitude = pLatitude;
			_longitude = pLongitude;
			_heading = pHeading;
			_altitude = pAltitude;
			_pitch = pPitch;
			_bank = pBank;
		}


		/// <summary>
		/// Latitude Degree property
		/// </summary>
		[Category("Data")]
		public double Latitude
		{
			get
			{
				return _latitude;
			}
			set
			{
				this._latitude = value;
			}
		}

		/// <summary>
		/// Longitude Degree property
		/// </summary>
		[Category("Data")]
		public double Longitude
		{
			get
			{
				return _longitude;
			}
			set
			{
				this._longitude = value;
			}
		}


		/// <summary>
		/// Heading property
		/// </summary>
		[Category("Data")]
		public double Heading
		{
			get
			{
				return _heading;
			}
			set
			{
				this._heading = value;
			}
		}

		/// <summary>
		/// Altitude property
		/// </summary>
		[Category("Data")]
		public double Altitude
		{
			get
			{
				return _altitude;
			}
			set
			{
				this._altitude = value;
			}
		}

		/// <summary>
		/// Pitch Degree property
		/// </summary>
		[Category("Data")]
		public double Pitch
		{
			get
			{
				return _pitch;
			}
			set
			{
				this._pitch = value;
			}
		}

		/// <summary>
		/// Bank Degree property
		/// </summary>
		[Category("Data")]
		public double Bank
		{
			get
			{
				return _bank;
			}
			set
			{
				this._bank = value;
			}
		}


		/// <summary>
		/// interpolates pos1 with pos2
		/// </summary>
		/// <returns></returns>
		public static PosAbs Interpolate(PosAbs pos1, PosAbs pos2, double percentage)
		{
			// special cases
			if(percentage <= 0d)
				return pos1;
			// A percentage outside 0 to 1 is clamped to an endpoint here. Because of this, the
			// helpers below, which throw on such values, are never called with them.
			if(percentage >= 1d)
				return pos2;

			PosAbs retVal = new PosAbs();
			// Latitude and altitude are blended straight and never wrap. The angles below use
			// their wrap-aware interpolation so that, for example, a heading blend across north
			// does not swing through 180.
			retVal.Latitude = SzUtils.InterpolateLinear(pos1.Latitude, pos2.Latitude, percentage);
			retVal.Altitude = SzUtils.InterpolateLinear(pos1.Altitude, pos2.Altitude, percentage);

			// Each of these calls normalizes its first argument. The resulting angles are always
			// inside their class ranges, even when pos1 held raw values.
			retVal.Longitude = SzDegreeLongitude.Interpolate(pos1.Longitude, pos2.Longitude, percentage);
			retVal.Heading = SzDegreeHeading.Interpolate(pos1.Heading, pos2.Heading, percentage);
			retVal.Pitch = SzDegreePitch.Interpolate(pos1.Pitch, pos2.Pitch, percentage);
			retVal.Bank = SzDegreeBank.Interpolate(pos1.Bank, pos2.Bank, percentage);
			return retVal;
		}
	}
}
