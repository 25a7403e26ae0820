using System.ComponentModel; // needed for Category's

namespace dorronor.Utils
{
	/// <summary>
	/// holds a lat lon structure
	/// </summary>
	[System.Diagnostics.DebuggerDisplay("lat = {Latitude}, lon = {Longitude}")]
	public struct LatLon
	{
		/// <summary>
		/// internal variable
		/// </summary>
		private double _latitude;

		/// <summary>
		/// internal variable
		/// </summary>
		private double _longitude;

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
		/// konstruiert ein LatLon structure
		/// </summary>
		/// <param name="pLat"></param>
		/// <param name="pLon"></param>
		public LatLon(double pLat, double pLon)
		{
			// Values are stored as given, with no range check or wrapping.
			_latitude = pLat;
			_longitude = pLon;
		}
	}
}
