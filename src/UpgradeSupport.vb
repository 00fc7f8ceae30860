''' <summary>
''' The field initializer runs once, on first use of this module, so every caller shares one
''' DBEngine instance for the life of the process instead of creating its own.
''' </summary>
Module UpgradeSupport
	'*******************************************************************
	' This code was added by the Upgrade Wizard to support interacting
	' with Microsoft DAO Database objects from your Visual Basic .NET Code.
	' Add a COM reference to the Microsoft DAO 3.6 Type Library
	' to access these objects from Intellisense and the Visual Basic .NET
	' Object browser.  Remember DAO does not support concurrency between
	' users.  You will want to consider modifying your strategy for data
	' access.  Specifically DAO uses a pessimistic locking strategy.  Change
	' this by modifying your application architecture to use an optimistic
	' locking strategy (ADO.NET) or implementing a custom transaction manager.
	' Alternatively, modify this solution to use a client server database
	' server.  The middleware supporting DAO will not be updated past
	' Microsoft Office 2003.
	'*******************************************************************
	Friend DAODBEngine_definst As DAO.DBEngine = New DAO.DBEngineClass()

End Module
