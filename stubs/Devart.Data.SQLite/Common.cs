// Stands in for Devart's SQLite provider: the Devart.Common base classes that generated
// TableAdapter code casts this provider's commands and parameters to.
using System.Data.Common;

namespace Devart.Common
{
    public abstract class DbCommandBase : DbCommand
    {
    }

    public abstract class DbParameterBase : DbParameter
    {
    }
}
