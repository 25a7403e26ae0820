// Stands in for Devart's SQLite provider (Devart.Data.SQLite.SQLiteType, SQLiteBlob).
namespace Devart.Data.SQLite
{
    // Designers pass some members as numbers (CType(n, SQLiteType)): 2 for lat/lon, distances and
    // fees, 3 for ICAO codes and names, 10 for expiry dates, 20 for ids; those values are kept here.
    // SQLiteParameter maps each member to the DbType it means.
    public enum SQLiteType
    {
        Blob = 1,
        Real = 2,
        Text = 3,
        Bit = 4,
        Bool = 5,
        Boolean = 6,
        Char = 7,
        Decimal = 8,
        Double = 9,
        DateTime = 10,
        Float = 11,
        Int = 12,
        Int32 = 13,
        Int64 = 14,
        Long = 15,
        SmallInt = 16,
        String = 17,
        VarChar = 18,
        Integer = 20,
    }

    // Declared as a field type by the X-Plane import; image bytes go through SQLiteParameter.
    public class SQLiteBlob
    {
    }
}
