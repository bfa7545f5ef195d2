' Stand-in for ADODB.SchemaEnum (the schema kinds OpenSchema is asked for).
Namespace ADODB

    Public Enum SchemaEnum
        adSchemaProviderSpecific = -1
    End Enum

End Namespace
