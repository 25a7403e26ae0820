using System;

namespace dorronor.Utils
{
	/// <summary>
	/// base class of all degree related classes
	/// circular type: circular data type always normalized if between min and max
	/// </summary>
	public abstract class SzDegreeUnit
	{
		/// <summary>
		/// internal degreeValue 
		/// </summary>
		private double _val;

		/// <summary>
		/// public access to the internal degree value, will through an exception if
		/// minValue, maxValue constraints are not respected
		/// </summary>
		public double Value
		{
			get
			{
				return _val;
			}
			set
			{
				// Minimum and Maximum are both allowed, so a heading may hold 360.0 as well as
				// 0.0. Anything outside the range throws, and NormalizeValue is the way to store
				// an out-of-range angle.
				if(value < this.Minimum || value > this.Maximum)
					throw new ArgumentOutOfRangeException("degreeValue");
				this._val = value;
			}
		}

		/// <summary>
		/// bring in a value falling eventually outside our min and max bounds into it
		/// will not throw an exception but stay module
		/// </summary>
		public double NormalizeValue
		{
			set
			{
				// bring midvalue to the same range as our period range
				double midValue = value;
				// Wraps by whole periods. A value exactly on Maximum stays there and is not folded
				// to Minimum. Example for heading: 725 becomes 365 and then 5, and -30 becomes
				// 330. Very large inputs take one loop pass per period, and NaN passes through
				// both loops and then fails the range check in Value.
				while(midValue > this.Maximum)
					midValue -= this.Circular;
				while(midValue < this.Minimum)
					midValue += this.Circular;

				// Goes through Value so the range check still runs. The loops above make it pass
				// for every finite input.
				this.Value = midValue;
			}
		}

		/// <summary>
		/// circular length
		/// </summary>
		protected double Circular
		{
			get
			{
				// The period of the circular range: 360 for heading, longitude and bank, and 180
				// for pitch, which gives pitch a 180 degree wrap.
				return this.Maximum - this.Minimum;
			}
		}


		// constructor
		/// <summary>
		/// base class constructor, initializes the value with 0
		/// </summary>
		protected SzDegreeUnit()
		{
			// Zero must lie between Minimum and Maximum for every subclass, or construction
			// throws. All four shown subclasses include 0.
			this.Value = 0.0;
		}

		/// <summary>
		/// base class constructor
		/// </summary>
		protected SzDegreeUnit(double pVal)
		{
			// Throws if pVal is out of range. Use the static Normalize helpers for raw input.
			this.Value = pVal;
		}

		/// <summary>
		/// minimum value of our degree value type
		/// </summary>
		public abstract double Minimum{get;}
		
		/// <summary>
		/// maximum value of our degree value type
		/// </summary>
		public abstract double Maximum{get;}


		/// <summary>
		/// get the lowest value difference in degrees between targetHeading and compValue,
		/// in dependence on our period range starting at minValue, endig at maxValue.
		/// </summary>
		/// <param name="pCompVal"></param>
		/// <returns></returns>
		public double GetDiffTo(double pCompVal)
		{
			// we calculate the different up to here
			double val1Ahead;
			// val1Ahead is the forward distance from Value to pCompVal, in the range 0 to
			// Circular. val2Ahead is the forward distance from pCompVal back to Value. The shorter
			// of the two wins, and going backwards is returned as a negative value. Example for
			// heading with Value 350 and pCompVal 10: val1Ahead is 20 and val2Ahead is 340, so the
			// result is +20. When the two distances are equal, the negative direction is chosen.
			val1Ahead = srewAbove(pCompVal, Value);
			val1Ahead -= Value;

			double val2Ahead;
			val2Ahead = srewAbove(Value, pCompVal);
			val2Ahead -= pCompVal;

			return (val1Ahead < val2Ahead) ? val1Ahead : -val2Ahead;
		}

		/// <summary>
		/// the absolut distance between our value and a compare value
		/// always minDiff respecting our minValue, maxValue margins
		/// would be a calculation like (heading 90 to heading 270) = 180
		/// </summary>
		/// <param name="pCompVal"></param>
		/// <returns></returns>
		public double GetAbsDiffTo(double pCompVal)
		{
			return Math.Abs(GetDiffTo(pCompVal));
		}


		/// <summary>
		/// we are between our value and a target value, depending on the 
		/// interpolation percentage (0..1)
		/// </summary>
		/// <param name="pVal"></param>
		/// <param name="percentage"></param>
		public void InterpolateWith(double pVal, double percentage)
		{
			if(percentage < 0.0 || percentage > 1.0)
				throw new ArgumentOutOfRangeException("percentage");
			
			// interpolation
			double diff = GetDiffTo(pVal);
			// Adds a fraction of the shortest signed difference and then wraps. Heading 350 toward
			// 10 at 0.5 gives 360, which is kept as 360 because Maximum is inclusive. 350 toward
			// 10 at 0.75 gives 365, which wraps to 5.
			this.NormalizeValue = this.Value + diff * percentage;
		}

		/// <summary>
		/// srews up a double, aring from a position above unitil this double is
		/// higher than the comparision value
		/// </summary>
		/// <param name="pIn"></param>
		/// <param name="pComp"></param>
		/// <returns></returns>
		private double srewAbove(double pIn, double pComp)
		{
			double val = pIn;
			// Raises pIn by whole periods until it is at least pComp, then lowers it until it is
			// no more than pComp + Circular. The result lies in the range pComp to pComp +
			// Circular. If pIn equals pComp, the result is pComp, so the difference is 0.
			while(val < pComp)
				val += Circular;
			while(val > pComp + Circular)
				val -= Circular;
			return val;
		}
	}



	/// <summary>
	/// longitude
	///  constants
	/// minimum = -180.0
	/// maximum = 180.0
	/// </summary>
	public class SzDegreeLongitude : SzDegreeUnit
	{
		/// <summary>
		/// -180.0°
		/// </summary>
		public const double Min = -180.0;

		/// <summary>
		/// +180.0°
		/// </summary>
		public const double Max = 180.0;

		public SzDegreeLongitude() : base() {}

		public SzDegreeLongitude(double pVal) : base(pVal) {}

		#region static calculations
		// -------------------------------------------------
		// static calculations
		// -------------------------------------------------
		/// <summary> 
		/// normalize an input
		/// </summary> 
		public static double Normalize(double pIn)
		{
			// Each static helper builds a throwaway instance that starts at 0 and uses the
			// instance wrap logic. Normalize(540) returns 180.
			SzDegreeLongitude o = new SzDegreeLongitude();
			o.NormalizeValue = pIn;
			return o.Value;
		}

		/// <summary> 
		/// get absolut distance from pVal2 to pVal1
		/// </summary> 
		public static double GetAbsDiff(double pVal1, double pVal2)
		{
			// Only pVal1 is normalized. pVal2 may be out of range because srewAbove wraps it.
			SzDegreeLongitude o = new SzDegreeLongitude();
			o.NormalizeValue = pVal1;
			return o.GetAbsDiffTo(pVal2);
		}

		/// <summary> 
		/// interpolation between pVal1 and pVal2
		/// </summary> 
		public static double Interpolate(double pVal1, double pVal2, double percentage)
		{
			// The percentage must be between 0 and 1 or InterpolateWith throws. The interpolation
			// follows the shorter way across the +180/-180 seam: 170 toward -170 at 0.5 gives 180.
			SzDegreeLongitude o = new SzDegreeLongitude();
			o.NormalizeValue = pVal1;
			o.InterpolateWith(pVal2, percentage);
			return o.Value;
		}
		#endregion

		#region SzDegreeUnit Interface
		/// <summary>
		/// longitude has a range from -180.0 to 180.0
		/// </summary>
		public override double Minimum
		{
			get
			{
				return SzDegreeLongitude.Min;
			}
		}
		
		public override double Maximum
		{
			get
			{
				return SzDegreeLongitude.Max;
			}
		}
		#endregion
	}



	/// <summary>
	/// heading class
	///  constants
	/// minimum = 0.0
	/// maximum = 360.0
	/// </summary>
	public class SzDegreeHeading : SzDegreeUnit
	{
		/// <summary>
		/// 0.0° heading
		/// </summary>
		public const double Min = 0.0;

		/// <summary>
		/// 360.0° heading
		/// </summary>
		public const double Max = 360.0;


		public SzDegreeHeading() : base() {}
		public SzDegreeHeading(double pVal) : base(pVal) {}

		#region static calculations
		// -------------------------------------------------
		// static calculations
		// -------------------------------------------------

		/// <summary> 
		/// normalize an input
		/// </summary> 
		public static double Normalize(double pIn)
		{
			// Normalize(-90) returns 270, and Normalize(360) returns 360, not 0.
			SzDegreeHeading o = new SzDegreeHeading();
			o.NormalizeValue = pIn;
			return o.Value;
		}

		/// <summary> 
		/// gets the absolut minDifference between 2 headings
		/// </summary> 
		public static double GetAbsDiff(double pVal1, double pVal2)
		{
			// The result is never above 180. GetAbsDiff(90, 270) is 180, and GetAbsDiff(350, 10)
			// is 20.
			SzDegreeHeading o = new SzDegreeHeading();
			o.NormalizeValue = pVal1;
			return o.GetAbsDiffTo(pVal2);
		}


		/// <summary> 
		/// heading interpolation between pVal1 and pVal2
		/// </summary> 
		public static double Interpolate(double pVal1, double pVal2, double percentage)
		{
			// Interpolate(350, 10, 0.5) gives 360. The path goes through north instead of the long
			// way through 180.
			SzDegreeHeading o = new SzDegreeHeading();
			o.NormalizeValue = pVal1;
			o.InterpolateWith(pVal2, percentage);
			return o.Value;
		}
		#endregion
		
		#region SzDegreeUnit Interface
		/// <summary>
		/// heading has a range from 0 to 360
		/// </summary>
		public override double Minimum
		{
			get
			{
				return SzDegreeHeading.Min;
			}
		}
		
		public override double Maximum
		{
			get
			{
				return SzDegreeHeading.Max;
			}
		}
		#endregion
	}




	/// <summary>
	/// PITCH
	///  constants
	/// minimum = -90.0
	/// maximum = 90.0
	/// </summary>
	public class SzDegreePitch : SzDegreeUnit
	{
		/// <summary>
		/// -90.0° pitch
		/// </summary>
		public const double Min = -90.0;

		/// <summary>
		/// +90.0° pitch
		/// </summary>
		public const double Max = 90.0;

		#region constructor
		/// <summary>
		/// constructor
		/// </summary>
		public SzDegreePitch() : base() {}
		
		/// <summary>
		/// initializes a numeric pitch value witch is between min and max constraints
		/// </summary>
		public SzDegreePitch(double pVal) : base(pVal) {}
		#endregion

		#region static calculations
		// -------------------------------------------------
		// static calculations
		// -------------------------------------------------
		
		/// <summary> 
		/// normalize an input
		/// </summary> 
		public static double Normalize(double pIn)
		{
			// The pitch range is -90 to 90 with a period of 180, so values wrap instead of
			// clamping. 100 becomes -80.
			SzDegreePitch o = new SzDegreePitch();
			o.NormalizeValue = pIn;
			return o.Value;
		}

		/// <summary>
		/// get the absolut minDifference between 2 pitch values when using range
		/// minium to maximum of this pitch class type
		/// </summary>
		/// <param name="pVal1"></param>
		/// <param name="pVal2"></param>
		/// <returns></returns>
		public static double GetAbsDiff(double pVal1, double pVal2)
		{
			// With a period of 180, the largest difference returned is 90. Pitch 80 and -80 give
			// 20.
			SzDegreePitch o = new SzDegreePitch();
			o.NormalizeValue = pVal1;
			return o.GetAbsDiffTo(pVal2);
		}

		/// <summary> 
		/// pitch interpolation between pVal1 and pVal2
		/// </summary> 
		public static double Interpolate(double pVal1, double pVal2, double percentage)
		{
			// Blends across the ±90 seam with the 180 period. 80 toward -80 at 0.5 gives 90.
			SzDegreePitch o = new SzDegreePitch();
			o.NormalizeValue = pVal1;
			o.InterpolateWith(pVal2, percentage);
			return o.Value;
		}
		#endregion

		#region SzDegreeUnit Interface
		/// <summary>
		/// pitch has a range from -90 to 90
		/// </summary>
		public override double Minimum
		{
			get
			{
				return SzDegreePitch.Min;
			}
		}
		
		public override double Maximum
		{
			get
			{
				return SzDegreePitch.Max;
			}
		}
		#endregion
	}



	/// <summary>
	/// BANK
	///  constants
	/// minium = -180.0
	/// maximum = 180.0
	/// </summary>
	public class SzDegreeBank : SzDegreeUnit
	{
		/// <summary>
		/// -180.0° bank
		/// </summary>
		public const double Min = -180.0;

		/// <summary>
		/// +180.0° bank
		/// </summary>
		public const double Max = 180.0;


		#region constructor
		/// <summary>
		/// constructor
		/// </summary>
		public SzDegreeBank() : base() {}
		public SzDegreeBank(double pVal) : base(pVal) {}
		#endregion

		#region static calculations
		// -------------------------------------------------
		// static calculations
		// -------------------------------------------------
		
		/// <summary> 
		/// normalize an input
		/// </summary> 
		public static double Normalize(double pIn)
		{
			// Uses the same range and period as longitude. 190 becomes -170.
			SzDegreeBank o = new SzDegreeBank();
			o.NormalizeValue = pIn;
			return o.Value;
		}

		/// <summary>
		/// get the absolut minDifference between 2 pBank values when using range
		/// minium to maximum of this pBank class type
		/// </summary>
		/// <param name="pVal1"></param>
		/// <param name="pVal2"></param>
		/// <returns></returns>
		public static double GetAbsDiff(double pVal1, double pVal2)
		{
			// The largest difference returned is 180. Bank 170 and -170 give 20.
			SzDegreeBank o = new SzDegreeBank();
			o.NormalizeValue = pVal1;
			return o.GetAbsDiffTo(pVal2);
		}

		/// <summary> 
		/// pBank interpolation between pVal1 and pVal2
		/// </summary> 
		public static double Interpolate(double pVal1, double pVal2, double percentage)
		{
			// Takes the shorter way across ±180, just as longitude does.
			SzDegreeBank o = new SzDegreeBank();
			o.NormalizeValue = pVal1;
			o.InterpolateWith(pVal2, percentage);
			return o.Value;
		}
		#endregion

		#region SzDegreeUnit Interface
		/// <summary>
		/// bank has a range from -180 to 180
		/// </summary>
		public override double Minimum
		{
			get
			{
				return SzDegreeBank.Min;
			}
		}
		
		public override double Maximum
		{
			get
			{
				return SzDegreeBank.Max;
			}
		}
		#endregion
	}
}
