using System;
using System.Collections.Generic;

using System.ComponentModel;
using System.Reflection;
using System.Globalization;

namespace dorronor.Utils
{
	/// <summary>
	/// globale stuff
	/// </summary>
	public class SzUtils
	{

		// nautical literal constants
		public static double metersToFeet(double meters)
		{ return meters * 3.28084; }

		/// <summary>
		/// The factor is feet per meter, so metersToFeet and feetToMeters are exact inverses of
		/// each other.
		/// </summary>
		public static double feetToMeters(double feet)
		{ return feet / 3.28084; }

		/// <summary>
		/// The factor 1852 means these are nautical miles.
		/// </summary>
		public static double MilesToMeters(double miles)
		{ return miles * 1852; }

		public static double MetersToMiles(double meter)
		{ return meter / 1852; }

		public static double MilesToFeet(double miles)
		{ return metersToFeet(MilesToMeters(miles)); }

		public static double FeetToMiles(double feet)
		{ return MetersToMiles(feetToMeters(feet)); }

		// ------------------------------
		// angle conversions
		// ------------------------------
		public static double DegreesToRadians(double degrees)
		{
			return Math.PI/180.0 * degrees;
		}

		public static double RadiansToDegrees(double radians)
		{
			return 180.0/Math.PI * radians;
		}

		/// <summary>
		/// One degree of arc is 60 nautical miles, so 1 radian is about 3437.7 miles.
		/// </summary>
		public static double RadiansToMiles(double radians)
		{
			return 60.0*RadiansToDegrees(radians);
		}

		public static double MilesToRadians(double miles)
		{
			return DegreesToRadians(miles / 60);
		}





		// ------------------------------
		// GC distance calculation
		// ------------------------------
		/// <summary>
		/// gets the distance between point1 and point2 in miles
		/// </summary>
		/// <returns></returns>
		public static double GCDistance(double lat1, double lon1,double lat2,double lon2)
		{
			// A shortcut when the points are identical. 0.0f widens to 0.0.
			if(lat1 == lat2 && lon1 == lon2)
				return 0.0f;

			// convert decimal degrees to radians 
			double latr1 = DegreesToRadians(lat1);
			double lonr1 = DegreesToRadians(lon1);
			double latr2 = DegreesToRadians(lat2);
			double lonr2 = DegreesToRadians(lon2);

			// haversine formula 
			double dlat = latr2 - latr1;
			double dlon;
			// When lonr1 is negative and lonr2 is positive, dlon is negated. This does not change
			// the result, because sin(dlon/2) is squared below.
			if ((lonr1 < 0) && (lonr2 > 0))
				dlon = (lonr1 - lonr2);
			else
				dlon = (lonr2 - lonr1);
		
			double tmp1 = Math.Sin(dlat/2);
			double tmp2 = Math.Sin(dlon/2);

			// Haversine: a = sin²(dlat/2) + cos(lat1)·cos(lat2)·sin²(dlon/2), c = 2·asin(√a).
			// Example: 1 degree of latitude along one meridian gives c = π/180, which is 60 miles.
			double a = tmp1 * tmp1 + Math.Cos(latr1) * Math.Cos(latr2) * tmp2 * tmp2;
			double c = 2.0 * Math.Asin(Math.Sqrt(a));
			return RadiansToMiles(c);
		}

		/// <summary>
		/// gets the distance between point1 and point2 in miles
		/// </summary>
		/// <returns></returns>
		public static double GCDistance(LatLon point1, LatLon point2)
		{
			return GCDistance(point1.Latitude, point1.Longitude, point2.Latitude, point2.Longitude);
		}


		public static double GCDistanceInMeters(LatLon point1, LatLon point2)
		{
			return GCDistanceInMeters(point1.Latitude, point1.Longitude, point2.Latitude, point2.Longitude);
		}

		public static double GCDistanceInMeters(double lat1, double lon1,double lat2,double lon2)
		{
			double distanceMiles = GCDistance(lat1,lon1,lat2,lon2);
			return MilesToMeters(distanceMiles);
		}

		public static double GCDistanceInFeet(LatLon point1, LatLon point2)
		{
			return GCDistanceInFeet(point1.Latitude, point1.Longitude, point2.Latitude, point2.Longitude);
		}

		public static double GCDistanceInFeet(double lat1, double lon1,double lat2,double lon2)
		{
			double distanceMiles = GCDistance(lat1,lon1,lat2,lon2);
			return MilesToFeet(distanceMiles);
		}

		// ------------------------------
		// GC heading calculation
		// ------------------------------
		public static double GCHeading(double startLat, double startLon,double endLat,double endLon)
		{
			double sLat = DegreesToRadians(startLat);
			double sLon = DegreesToRadians(startLon);
			double dLat = DegreesToRadians(endLat);
			double dLon = DegreesToRadians(endLon);
			// Atan2 uses sin(sLon−dLon), the reverse of the usual bearing formula. This gives an
			// angle measured counterclockwise, and FlipHeading turns it into a clockwise compass
			// bearing. Modulo brings the angle into the range 0 to 2π first.
			double heading = Modulo(Math.Atan2(Math.Sin(sLon-dLon)*Math.Cos(dLat), Math.Cos(sLat)*Math.Sin(dLat)-Math.Sin(sLat)*Math.Cos(dLat)*Math.Cos(sLon-dLon)),2*Math.PI);
			heading = RadiansToDegrees(heading);
			// Example: going from (0,0) to (0,1) gives -π/2 before wrapping, then 3π/2, then 270,
			// and after the flip 90, which is due east.
			heading = FlipHeading(heading);
			return heading;
		}
		// ------------------------------
		// GC heading calculation
		// ------------------------------
		public static double GCHeading(LatLon startPoint, LatLon endPoint)
		{
			return GCHeading(startPoint.Latitude, startPoint.Longitude, endPoint.Latitude, endPoint.Longitude);
		}


		// ------------------------------
		// translate point
		// ------------------------------
		public static LatLon GCAddDistance(double lat1, double lon1,double distanceInMiles,double heading)
		{
			double lat = DegreesToRadians(lat1);
			double lon = DegreesToRadians(lon1);
			double d = MilesToRadians(distanceInMiles);
			// The heading is flipped to the counterclockwise convention the longitude formula
			// below expects. That formula subtracts the atan2 term.
			double az = DegreesToRadians(FlipHeading(heading));
			// Destination formula on a sphere, with the distance given as an angle in radians: 60
			// miles equals 1 degree.
			double lat2 = Math.Asin( Math.Sin(lat)*Math.Cos(d)     + Math.Cos(lat)*Math.Sin(d)*Math.Cos(az) );
			// The result is wrapped into the range -π to π, so the returned longitude falls
			// between -180 and 180 even across the dateline.
			double lon2 = Modulo( lon-Math.Atan2(Math.Sin(az)*Math.Sin(d)*Math.Cos(lat), Math.Cos(d)-Math.Sin(lat)*Math.Sin(lat2)) + Math.PI, 2*Math.PI ) - Math.PI;
			double retLat = RadiansToDegrees(lat2);
			double retLon = RadiansToDegrees(lon2);
			return new LatLon(retLat,retLon);
		}
		// ------------------------------
		// translate point and return in LatLon structure
		// ------------------------------
		public static LatLon GCAddDistance(LatLon startPoint, double distanceInMiles, double heading)
		{
			return GCAddDistance(startPoint.Latitude, startPoint.Longitude, distanceInMiles, heading);
		}



		// ------------------------------
		// translate point in meters
		// ------------------------------
		public static LatLon GCAddDistanceInMeters(double lat1, double lon1, double distanceInMeters,double heading)
		{
			return GCAddDistance(lat1,lon1,MetersToMiles(distanceInMeters),heading);
		}
		// ------------------------------
		// translate point in meter and return in LatLon structure
		// ------------------------------
		public static LatLon GCAddDistanceInMeters(LatLon startPoint, double distanceInMeters, double heading)
		{
			return GCAddDistance(startPoint, MetersToMiles(distanceInMeters), heading);
		}



		// ------------------------------
		// translate point in feet
		// ------------------------------
		public static LatLon GCAddDistanceInFeet(double lat1, double lon1,double distanceInFeet,double heading)
		{
			return GCAddDistance(lat1,lon1,FeetToMiles(distanceInFeet),heading);
		}
		// ------------------------------
		// translate point in feet and return in LatLon structure
		// ------------------------------
		public static LatLon GCAddDistanceInFeet(LatLon startPoint, double distanceInFeet, double heading)
		{
			return GCAddDistance(startPoint, FeetToMiles(distanceInFeet), heading);
		}


		// ------------------------------
		// add a PosAbsRelative structure to a PosAbs structure and return the new PosAbs
		// ------------------------------
		public static PosAbs GCAddPosAbsRelative(PosAbs pPosStart, PosAbsRelative pPosDiff)
		{
			// The relative bearing is added to the start heading to get the true bearing. The
			// altitude diff is added as is, with no wrapping.
			LatLon retLatLon = GCAddDistanceInFeet(pPosStart.Latitude, pPosStart.Longitude, pPosDiff.DistanceInFt, SzDegreeHeading.Normalize(pPosStart.Heading+pPosDiff.DistanceHeading));
			return new PosAbs(retLatLon.Latitude, retLatLon.Longitude, SzDegreeHeading.Normalize(pPosStart.Heading+pPosDiff.DiffHeading), pPosStart.Altitude + pPosDiff.DiffAltutideInFt, SzDegreePitch.Normalize(pPosStart.Pitch + pPosDiff.DiffPitch), SzDegreeBank.Normalize(pPosStart.Bank + pPosDiff.DiffBank));
		}


		// ------------------------------
		// get the PosAbsRelative structure leading from pPosStart to pPosEnd
		// ------------------------------
		public static PosAbsRelative GCGetDiffPosAbs(PosAbs pPosStart, PosAbs pPosEnd)
		{
			// calculate the distance and heading from pPosStart to pPosEnd
			PosAbsRelative retPosRel = new PosAbsRelative();

			// distanceInFt is the GCDistance
			retPosRel.DistanceInFt = GCDistanceInFeet(pPosEnd.Latitude, pPosEnd.Longitude, pPosStart.Latitude, pPosStart.Longitude);
			// The distance is symmetric, so reversing the argument order above does not change it.
			// The heading needs start before end.
			double distanceHeading = GCHeading(pPosStart.Latitude, pPosStart.Longitude, pPosEnd.Latitude, pPosEnd.Longitude);
			// Subtracting the start heading makes the bearing relative to the nose. A plane on
			// heading 90 with a target due north gets a DistanceHeading of 270.
			retPosRel.DistanceHeading = SzDegreeHeading.Normalize(distanceHeading - pPosStart.Heading); // start calculation at pPosStart as beeing heading 0
			retPosRel.DiffHeading = SzDegreeHeading.Normalize(pPosEnd.Heading - pPosStart.Heading);
			retPosRel.DiffAltutideInFt = pPosEnd.Altitude - pPosStart.Altitude;
			retPosRel.DiffPitch = SzDegreePitch.Normalize(pPosEnd.Pitch - pPosStart.Pitch);
			retPosRel.DiffBank = SzDegreeBank.Normalize(pPosEnd.Bank - pPosStart.Bank);
			return retPosRel;
		}


		// ------------------------------
		// GC utility function
		// ------------------------------
		private static  double FlipHeading(double heading)
		{
			// Mirrors between clockwise and counterclockwise angles. 90 becomes 270. 0 gives 360,
			// which Normalize keeps as 360.
			return SzDegreeHeading.Normalize(360.0-heading);
		}
		

		// ------------------------------
		// other utility function
		// ------------------------------
		/// <summary>
		/// returns modulo of y/x
		/// </summary>
		public static double Modulo(double y, double x)
		{
			// A floored modulo, so the result has the sign of x. Modulo(-1, 360) is 359, not -1 as
			// the % operator would give.
			return (y-x*Math.Floor(y/x));
		}




		// -------------------------------------------------
		// special formatting latitude and longitude funcs
		// -------------------------------------------------

		/// <summary>
		/// The degree character, defaults to "*"
		/// </summary>
		private static string _latLonDegreeChar = "*";

		/// <summary>
		/// format provider used to convert the lat/lon strings (for example decimal separator)
		/// </summary>
		private static IFormatProvider _latLonFormatProvider = CultureInfo.CurrentUICulture;



		/// <summary>
		/// converts a float latitude to a string in this format: N50*34.12'
		/// </summary>
		public static string latFltToStrDegMin(double inLat)
		{
			// seperate N or S
			string cardinalDir;
			// Zero counts as N. -0.0 is not less than 0, so it is also N.
			if (inLat < 0) cardinalDir = "S"; else cardinalDir = "N";


			int degree_int = (int) Math.Abs(inLat);
			// Minutes are rounded to 2 decimals. A fraction close to 1 can round up to 60.00
			// without carrying over into the degrees: 50.99999 gives N50*60.00'.
			double degree_min = (Math.Abs(inLat) - degree_int) * 60;
			degree_min = Math.Round(degree_min, 2);
			// Degrees have no zero padding here. The DegMinSec variants pad to 3 digits.
			return cardinalDir + (degree_int).ToString(_latLonFormatProvider) + LatLonDegreeString + degree_min.ToString("00.00", _latLonFormatProvider) + "'";
		}

		/// <summary>
		/// converts a float longitude to a string
		/// </summary>
		public static string lonFltToStrDegMin(double inLon)
		{
			string cardinalDir;
			if (inLon < 0) cardinalDir = "W"; else cardinalDir = "E";
			int degree_int = (int) Math.Abs(inLon);
			double degree_min = (Math.Abs(inLon) - degree_int) * 60;
			degree_min = Math.Round(degree_min, 2);
			return cardinalDir + (degree_int).ToString(_latLonFormatProvider) + LatLonDegreeString + degree_min.ToString("00.00", _latLonFormatProvider) + "'";
		}


		/// <summary>
		/// converts a float latitude to a string in this format: N050* 34' 45.1230"
		/// </summary>
		public static string latFltToStrDegMinSec(double inLat)
		{
			// seperate N or S
			string cardinalDir;
			if (inLat < 0) cardinalDir = "S"; else cardinalDir = "N";
			// covert abs decimal degree lat to deg min sec display format
			// convert d.dddd to deg
			int degree_int = (int) Math.Abs(inLat);
			// convert decimal minutes to an integer
			// first calculate decimal minutes
			double temp_double = (Math.Abs(inLat) - degree_int) * 60;
			// Whole minutes are truncated. Only the seconds are rounded, to 4 decimals, and they
			// can reach 60.0000 without carrying over.
			int temp_mins = (int) Math.Abs(temp_double);
			// then calculate seconds
			double secs = Math.Round((Math.Abs(temp_double) - temp_mins) * 60, 4);
			// Example: 50.5792 gives N050* 34' 45.1200".
			return cardinalDir + degree_int.ToString("D3", _latLonFormatProvider) + LatLonDegreeString + " " + temp_mins.ToString("D2", _latLonFormatProvider) + "' " + secs.ToString("00.0000", _latLonFormatProvider) + "\"";
		}

		/// <summary>
		/// converts a float longitude to a string
		/// </summary>
		public static string lonFltToStrDegMinSec(double inLon)
		{
			// calculate direction (negative value means heading west)
			string cardinalDir;
			if (inLon < 0) cardinalDir = "W"; else cardinalDir = "E";
			// covert abs decimal degree lon to deg min sec display format
			// convert d.dddd to deg
			int degree_int = (int) Math.Abs(inLon);
			// convert decimal minutes to an integer
			// first calculate decimal minutes
			double temp_double = (Math.Abs(inLon) - degree_int) * 60;
			int temp_mins = (int) Math.Abs(temp_double);
			// then calculate seconds
			double secs = Math.Round((Math.Abs(temp_double) - temp_mins) * 60, 4);
			return cardinalDir + degree_int.ToString("D3", _latLonFormatProvider) + LatLonDegreeString + " " + temp_mins.ToString("D2", _latLonFormatProvider) + "' " + secs.ToString("00.0000", _latLonFormatProvider) + "\"";
		}




		// --------------------------------------------------------------------
		// getter setters for our global static LatLon format variables
		// --------------------------------------------------------------------
		/// <summary>
		/// sets / gets the used Degree Character (Strings length must be 1)
		/// </summary>
		public static string LatLonDegreeString
		{
			get
			{return SzUtils._latLonDegreeChar;}
			set
			{
				// Exactly one character is required. The null and empty checks come first, so
				// value.Length is never read on null.
				if(value == null || value == String.Empty || value.Length != 1)
					throw new ArgumentException("String of length = 1 expected", "LatLonDegreeString");
				SzUtils._latLonDegreeChar = value;
			}
		}

		/// <summary>
		/// sets / gets the FormatProvider for latitude and longitude string operations
		/// </summary>
		public static IFormatProvider LatLonFormatProvider
		{
			get
			{
				return _latLonFormatProvider;
			}
			set
			{
				// Null falls back to the current UI culture, so the formatters never get a null
				// provider.
				_latLonFormatProvider = value != null ? value : CultureInfo.CurrentUICulture;
			}
		}


		// --------------------------------------------------------------------
		// parameter checks
		// --------------------------------------------------------------------

		/// <summary>
		/// Diese Funktion überprüft einen übergebenen object "param". Entspricht
		/// dessen Type nicht dem erwarteten, so wird ein ArgumentException geworfen
		/// der über den vorhandenen Parameter informiert
		/// 
		/// Der Typcheck wird auf echtheit durchgeführt (bei Vererbung wirft es eine Exception),
		/// es muss also der typeof-Type übergeben werden.
		/// </summary>
		/// <param name="context"></param>
		/// <param name="param"></param>
		/// <param name="typeExpected"></param>
		public static void checkParameterType(string context, object param, Type typeExpected)
		{
			// Throws NullReferenceException when param is null. The comparison is exact: a
			// subclass of typeExpected fails.
			Type actualType = param.GetType();
			if(actualType != typeExpected)
				throw new ArgumentException(context + " called with parameter of wrong type: "
					+ actualType.ToString() + " instead of " + typeExpected.ToString());
		}



		// --------------------------------------------------------------------
		// reflection based property comparisions
		// --------------------------------------------------------------------

		/// <summary>
		/// ermittelt ob ein Typ vom Type Nullable<> ist, siehe auch getUnderlyingType
		/// </summary>
		/// <param name="theType"></param>
		/// <returns></returns>
		public static bool IsNullableType(Type theType)
		{
			return theType.IsGenericType 
				&& theType.GetGenericTypeDefinition().Equals(typeof(Nullable<>));
		}

		/// <summary>
		/// gibt einen System.Type Typ für den Nullablen Type pNullableType zurück, falls
		/// dieser ein Nullabler Type ist, ód. null wenn nicht
		/// </summary>
		/// <param name="pNullableType"></param>
		/// <returns></returns>
		public static Type getUnderlyingType(Type pNullableType)
		{
			// Returns null for a non-nullable type, so callers must check for null before they use
			// the result.
			if(!IsNullableType(pNullableType))
				return null;
			
			NullableConverter nullableConverter = new NullableConverter(pNullableType);
			return nullableConverter.UnderlyingType;
		}


		/// <summary>
		/// compare 2 objects public properties
		/// handling both simple and nullable values
		/// includes all categories
		/// </summary>
		/// <param name="obj1"></param>
		/// <param name="obj2"></param>
		/// <returns></returns>
		public static bool PropertiesEqual(object obj1, object obj2)
		{
			// bypass to our filtered variant
			return PropertiesEqual(obj1, obj2, null);
		}

		/// <summary>
		/// compare 2 objects public properties
		/// handling both simple and nullable values
		/// only properties being of category = CategoryToFilter will be used for comparision
		/// </summary>
		/// <param name="obj1"></param>
		/// <param name="obj2"></param>
		/// <param name="CategoryToFilter"></param>
		/// <returns></returns>
		public static bool PropertiesEqual(object obj1, object obj2, CategoryAttribute CategoryToFilter)
		{
			if(obj1 == null)
				throw new ArgumentNullException("obj1");
			if(obj2 == null)
				throw new ArgumentNullException("obj2");

			// types must equal
			if(obj1.GetType() != obj2.GetType())
				return false;

			bool allPropEqual = true;



			// get all properties of our class
			PropertyDescriptorCollection PropsCollection = TypeDescriptor.GetProperties(obj1);

			// Properties come from TypeDescriptor, so this includes any property the component
			// model adds, not only those declared by reflection. A category of null compares all
			// of them.
			foreach(PropertyDescriptor propDesc in PropsCollection)
			{
				// get only the properties of selected category 
				if(CategoryToFilter == null || (CategoryToFilter != null && propDesc.Category == CategoryToFilter.Category))
				{
					// get values from our 2 objects
					object val1 = propDesc.GetValue(obj1);
					object val2 = propDesc.GetValue(obj2);

					// we got the values
					bool isEqual;

					// handle nullable types
					if(IsNullableType(propDesc.PropertyType))
					{
						// Nullable doubles are compared with a tolerance. Plain double properties
						// use object.Equals, so they must match exactly. For example, 0.1+0.2 does
						// not equal 0.3.
						if(getUnderlyingType(propDesc.PropertyType) == typeof(double))
							isEqual = SzUtils.NullableDoublesEqual((double?)val1, (double?)val2);
						else
							isEqual = object.Equals(val1, val2);
					}
					else
						isEqual = object.Equals(val1, val2);

					// compare
					allPropEqual &= isEqual;

					// sample break
					if(!allPropEqual)
						break;
				}
			}

			return allPropEqual;
		}


		/// <summary>
		/// gibt true wenn zwei double? den selben Wert haben, also equal sind, d.h. beide
		/// null oder gleiche Zahlen darin habe, andernfalls false
		/// </summary>
		/// <param name="double1"></param>
		/// <param name="double2"></param>
		/// <returns></returns>
		public static bool NullableDoublesEqual(double? double1, double? double2)
		{
			// One side null and the other not means unequal, and two nulls are equal. Values
			// closer than 1e-9 count as equal, so 1.0 and 1.0+1e-10 match.
			if(double1.HasValue != double2.HasValue)
				return false;
			if(!double1.HasValue && !double2.HasValue)
				return true;

			// compare to wide the precision
			return Math.Abs(double1.Value - double2.Value) < 1e-9;
		}





		// --------------------------------------------------------------------
		// rounding stuff
		// --------------------------------------------------------------------

		/// <summary>
		/// Rundet einen Double-Wert (auch double?)
		/// </summary>
		/// <param name="inDouble"></param>
		/// <param name="nrDecimals"></param>
		/// <returns></returns>
		public static double? RoundDoubleWithDecimals(double? inDouble, int nrDecimals)
		{
			if(!inDouble.HasValue)
				return null;
			else
				return RoundDoubleWithDecimals(inDouble.Value, nrDecimals);
		}
		/// <summary>
		/// rundet einen double wert auf die angegebene Anzahl Dezimalstellen
		/// </summary>
		/// <param name="inDouble"></param>
		/// <param name="nrDecimals"></param>
		/// <returns></returns>
		public static double RoundDoubleWithDecimals(double inDouble, int nrDecimals)
		{
			double retVal = inDouble;
			try
			{
				// convert to decimal
				decimal tempVal = (decimal)inDouble;
				// Rounds through decimal, so the rounding works on the decimal digits. The cast
				// alone rounds to 15 significant digits. Math.Round on decimal uses banker's
				// rounding, so 2.5 with 0 decimals gives 2.
				decimal roundTempVal = Math.Round(tempVal, nrDecimals);
				// convert back to double
				retVal = (double)roundTempVal;
			}
			catch 
			{}
			return retVal;
		}



		// --------------------------------------------------------------------
		// binary search stuff
		// --------------------------------------------------------------------

		/// <summary>
		/// searches a element in a sorted List, if searched element has duplicate, the lowest will be found
		/// if no region found -1 is returned, otherwise index of element
		/// </summary>
		/// <typeparam name="T"></typeparam>
		/// <param name="pList"></param>
		/// <param name="pSearch"></param>
		/// <param name="comparer"></param>
		/// <returns></returns>
		public static int BinarySearchInList_Low<T>(List<T> pList, T pSearch, IComparer<T> comparer)
		{
			// The list must be sorted with the same comparer, or the result is undefined.
			int searchResult = pList.BinarySearch(pSearch, comparer);
			if(searchResult < 0)
			{
				// not found, if negative we got the bitwise complement of the index for the next element
				// in our list greater as our searched element
				searchResult = ~searchResult;

				// if pointing to end of list, no element found matching condition
				if(searchResult == pList.Count)
					searchResult = -1;
			}
			else 
			{
				// found, we have to recheck if there is an element with a lower index having the same 
				// key value
				int compareVal = 0;
				// Steps down through equal keys one at a time. With n duplicates this is O(n).
				while((searchResult-1 >= 0) && (compareVal == 0))
				{
					// compare next element one step ahead
					compareVal = comparer.Compare(pList[searchResult], pList[searchResult-1]);
					if(compareVal == 0) // found a lower element in the list, that is equal
						searchResult -= 1;
				}
			}

			return searchResult;
		}


		/// <summary>
		/// searches a element in a sorted List, if searched element has duplicate, the lowest will be found
		/// if no element found -1 is returned, otherwise index of element.
		/// In addition to just BinarySearchInList_Low(pList, pSearch, comparer), it will find only T elements
		/// being of type S, searching upwards from the found index.
		/// </summary>
		/// <typeparam name="T"></typeparam>
		/// <typeparam name="S"></typeparam>
		/// <param name="pList"></param>
		/// <param name="pSearch"></param>
		/// <param name="comparer"></param>
		/// <returns></returns>
		public static int BinarySearchInList_Low<T, S>(List<T> pList, T pSearch, IComparer<T> comparer)
		{
			int searchResult = BinarySearchInList_Low(pList, pSearch, comparer);

			if(searchResult < 0)
				return searchResult;

			// recheck if found element is of correct type
			int retVal = -1;
			// Scans upward from the found index, past the matched key, to the first element of
			// type S. -1 means none was found up to the end.
			for(int i = searchResult; (i >=0 && i < pList.Count) ; i++)
				if(pList[i] is S)
				{
					retVal = i;
					break;
				}

			return retVal;
		}


		/// <summary>
		/// returns the highest found element in pList compared to pSearch, using comparer to search
		/// </summary>
		/// <typeparam name="T"></typeparam>
		/// <param name="pList"></param>
		/// <param name="pSearch"></param>
		/// <param name="comparer"></param>
		/// <returns></returns>
		public static int BinarySearchInList_High<T>(List<T> pList, T pSearch, IComparer<T> comparer)
		{
			// The list must be sorted with the same comparer.
			int searchResult = pList.BinarySearch(pSearch, comparer);
			if(searchResult < 0)
			{
				// not found, if negative we got the bitwise complement of the index for the next element
				// in our list greater as our searched element
				searchResult = (~searchResult);

				// no element higher -> return last element
				if(searchResult == pList.Count)
					searchResult = pList.Count - 1;
				else
					searchResult -= 1;
			}
			else 
			{
				// found, we have to recheck if there is an element with a higher index having the same 
				// key value
				int compareVal = 0;
				// Steps up through equal keys to the last duplicate.
				while(((searchResult + 1) < pList.Count) && (compareVal == 0))
				{
					// compare next element one step ahead
					compareVal = comparer.Compare(pList[searchResult], pList[searchResult+1]);
					if(compareVal == 0) // found a higher element in the list, that is equal
						searchResult += 1;
				}
			}

			return searchResult;
		}


		/// <summary>
		/// like BinarySearchInList_High(pList, pSearch, comparer), but finds only T elements being of type S,
		/// searching downwards from the found index; -1 if none found
		/// </summary>
		/// <typeparam name="T"></typeparam>
		/// <typeparam name="S"></typeparam>
		/// <param name="pList"></param>
		/// <param name="pSearch"></param>
		/// <param name="comparer"></param>
		/// <returns></returns>
		public static int BinarySearchInList_High<T, S>(List<T> pList, T pSearch, IComparer<T> comparer)
		{
			int searchResult = BinarySearchInList_High(pList, pSearch, comparer);

			if(searchResult < 0)
				return searchResult;

			// recheck if found element is of correct type
			int retVal = -1;
			// Scans downward from the found index to the first element of type S.
			for(int i = searchResult; (i >=0 && i < pList.Count) ; i--)
				if(pList[i] is S)
				{
					retVal = i;
					break;
				}

			return retVal;
		}


		// --------------------------------------------------------------------
		// other math interpolation
		// --------------------------------------------------------------------

		/// <summary>
		/// interpoliert linear die werte zwishcen val1 und val2 mit der angegebenen Prozentzahl (0..1)
		/// </summary>
		/// <param name="val1"></param>
		/// <param name="val2"></param>
		/// <param name="percentage"></param>
		/// <returns></returns>
		public static double InterpolateLinear(double val1, double val2, double percentage)
		{
			// Both endpoints are allowed. 0 returns val1, and 1 returns val2 up to rounding.
			if(percentage > 1.0 || percentage < 0.0)
				throw new ArgumentOutOfRangeException("percentage");

			// interpolation
			return val1 + (val2 - val1) * percentage;
		}





		// -------------------------------------------------------
		// various timespan functions
		// -------------------------------------------------------

		/// <summary>
		/// rundet einen timespan structure auf eine seconds vollen. (15,4 s -> 16s)
		/// </summary>
		/// <param name="pTimeSpan"></param>
		/// <returns></returns>
		public static TimeSpan TimeSpanCeiling(TimeSpan pTimeSpan)
		{
			// The rounding works on a double count of seconds, so sub-millisecond precision may be
			// lost. Negative spans round toward positive infinity: -15.4 s gives -15 s.
			return TimeSpan.FromSeconds(Math.Ceiling(pTimeSpan.TotalSeconds));
		}

		/// <summary>
		/// rundet einen timespan structure auf eine Sekunde (0.5 Sekde -> abgeschniten)
		/// </summary>
		/// <param name="pTimeSpan"></param>
		/// <returns></returns>
		public static TimeSpan TimeSpanFloor(TimeSpan pTimeSpan)
		{
			return TimeSpan.FromSeconds(Math.Floor(pTimeSpan.TotalSeconds));
		}

		/// <summary>
		/// rundet einen timespan structure auf volle sekunde (0.5 sek -> 1 sek)
		/// </summary>
		/// <param name="pTimeSpan"></param>
		/// <returns></returns>
		public static TimeSpan TimeSpanRound(TimeSpan pTimeSpan)
		{
			// Halves round away from zero: 0.5 s gives 1 s and -0.5 s gives -1 s, unlike the
			// default banker's rounding.
			return TimeSpan.FromSeconds(Math.Round(pTimeSpan.TotalSeconds, MidpointRounding.AwayFromZero));
		}


		/// <summary>
		/// konvertiert einen bool wert zu dein entsprechenden 1 für true, 0 für false Wert
		/// </summary>
		/// <param name="pVal"></param>
		/// <returns></returns>
		public static string BoolToString01(bool pVal)
		{
			if(!pVal)
				return "0";
			else
				return "1";
		}

		/// <summary>
		/// konvertiert "0" zu false, "1" zu true, ansonsten wird eine ArgumentOutOfRangeException geworden
		/// </summary>
		/// <param name="pString"></param>
		/// <returns></returns>
		public static bool String01ToBool(string pString)
		{
			// Comparison is exact and case-sensitive. Null, surrounding spaces or "true" throw.
			if(pString == "1")
				return true;
			else if(pString == "0")
				return false;
			else
				throw new System.ArgumentOutOfRangeException();
		}



		// -------------------------------------------------------
		// String escaping
		// -------------------------------------------------------

		/// <summary>
		/// wandelt alle " in \" um
		/// </summary>
		/// <param name="inString"></param>
		/// <returns></returns>
		public static string EscapeQuotes(string inString)
		{
			// Only quotes are escaped. Existing backslashes are left as they are, so this is not
			// reversible.
			return inString.Replace("\"", "\\\"");
		}

		/// <summary>
		/// ersetzt alle newLine Zeichen durch ein "\\n"
		/// </summary>
		/// <param name="inString"></param>
		/// <returns></returns>
		public static string EscapeNewLine(string inString)
		{
			// Only the platform NewLine sequence is replaced. A lone "\n" on Windows is left in
			// place.
			return inString.Replace(System.Environment.NewLine, "\\n");
		}

		/// <summary>
		/// wandelt alle \n in newLine um
		/// </summary>
		/// <param name="inString"></param>
		/// <returns></returns>
		public static string DeEscapeNewLine(string inString)
		{
			// Every literal backslash-n becomes a newline, including text that was never escaped,
			// such as a path like "c:\new".
			return inString.Replace("\\n", System.Environment.NewLine);
		}

		/// <summary>
		/// setzt " an den beginn und ende, sowie dazwischen: " auf "" ganz im csv stil
		/// </summary>
		/// <param name="pString"></param>
		/// <returns></returns>
		public static string QuoteString(string pString)
		{
			// Embedded quotes are doubled before wrapping in quotes: a"b becomes "a""b".
			string helper = pString.Replace("\"", "\"\"");
			return ("\"" + helper + "\"");
		}



		/// <summary>
		/// splits a string with tabs or if no tabs where found with spaces seperated tokens
		/// if no tabs where found and seperated token needs spaces, they can be quoted with ""
		/// </summary>
		/// <param name="inString"></param>
		/// <returns></returns>
		public static string[] SplitStringByTabOrSpace(string inString)
		{
			// If there is any tab, the string is split only on tabs and quotes get no special
			// handling. Empty fields between adjacent tabs are kept.
			if (inString.Contains("\t"))
				return inString.Split(new char[] {'\t'});

			return SplitStringBySpaceQuoted(inString);
		}

		/// <summary>
		/// splits a string with spaces seperated tokens
		/// if a token contains space its with "", for example foo bar "blah mah" baz
		/// </summary>
		/// <param name="inString"></param>
		/// <returns></returns>
		public static string[] SplitStringBySpaceQuoted(string inString)
		{
			System.Collections.Generic.List<string> retVal = new System.Collections.Generic.List<string>();

			// Doubled quotes become tabs before splitting and are turned back into single quotes
			// per token. This only works because the string holds no tabs when it comes from
			// SplitStringByTabOrSpace.
			string workString = inString.TrimStart(null).Replace("\"\"", "\t");
			char[] delimiters = new char[] {' '};
			while(workString != String.Empty)
			{
				delimiters[0] = ' ';
				// A token that starts with a quote is split at the next quote, so it may contain
				// spaces. The opening quote is dropped here and the closing quote is removed by
				// the split.
				if(workString.StartsWith("\""))
				{
					delimiters[0] = '\"';
					workString = workString.Remove(0, 1);
				}

				// trenne jetzt am ersten " oder nach " oder " "
				string[] helper = workString.Split(delimiters, 2);
				retVal.Add(helper[0].Replace("\t", "\""));
				if(helper.Length > 1)
					workString = helper[1].TrimStart(null);
				else
					workString = String.Empty;
			}

			return retVal.ToArray();
		}
	}
}
