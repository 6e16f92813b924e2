Option Explicit On

Friend Module UpgradeSupport
	
	''' <summary>
	''' Shared engine whose error collection CreGrid1 checks after each query.
	''' </summary>
	Friend RDOrdoEngine_definst As RDO.rdoEngine = New RDO.rdoEngineClass
	
End Module
