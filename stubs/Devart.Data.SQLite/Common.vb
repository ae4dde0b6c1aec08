' Stand-in for Devart.Common, which no registry serves: only the base classes that EGISSO assistant casts to.
Namespace Devart.Common

    Public MustInherit Class DbConnectionBase
        Inherits DbConnection
    End Class

    Public MustInherit Class DbCommandBase
        Inherits DbCommand
    End Class

    Public MustInherit Class DbParameterBase
        Inherits DbParameter
    End Class

End Namespace
