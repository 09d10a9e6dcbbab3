' Stand-in for the company master-search form library (frmMS_get), which can't be had.
' H2182MT only hands it the connection.
Namespace frmMS_get

    Public Class mFrmMs_Get
        Inherits Form

        Public mcnnMate As NpgsqlConnection
    End Class

End Namespace
