''' <summary>
''' Holds a single shared DAO database engine instance for module-level use.
''' </summary>
Module UpgradeSupport
	Friend DAODBEngine_definst As New DAO.DBEngine
End Module
