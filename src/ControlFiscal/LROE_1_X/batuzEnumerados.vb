Namespace LROE_1_X
	
	''' <summary>
	''' Enumerated codes that XmlSerializer reads and writes for the LROE enumerations schema
	''' namespace, each type serializable on its own as a root element or as a field of other types.
	''' Members named ItemN carry an XmlEnum attribute, so their XML text is the code itself: Item1
	''' writes "1", and Item01 writes "01", leading zero kept. Members without the attribute, such
	''' as S1, T or A, write their own name, so renaming one changes the XML while renaming an ItemN
	''' member does not. Reading text that maps to no member raises an error, so "1" cannot be read
	''' as TipoOperacionVentasEnConsignaEnum. Integer values follow declaration order from zero, so
	''' Item1 is 0.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd", IsNullable:=false)>  _
	Public Enum TipoIngresoEnum
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("1")>  _
		Item1
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("2")>  _
		Item2
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("3")>  _
		Item3
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("4")>  _
		Item4
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("5")>  _
		Item5
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("6")>  _
		Item6
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd", IsNullable:=false)>  _
	Public Enum TipoOperacionIntracomunitariaEnum
		
		'''<remarks/>
		A
		
		'''<remarks/>
		B
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd", IsNullable:=false)>  _
	Public Enum TipoOperacionProvisionSuplidoEnum
		
		'''<remarks/>
		A
		
		'''<remarks/>
		B
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd", IsNullable:=false)>  _
	Public Enum TipoOperacionSujetaNoExentaEnum
		
		'''<remarks/>
		S1
		
		'''<remarks/>
		S2
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd", IsNullable:=false)>  _
	Public Enum TipoOperacionVentasEnConsignaEnum
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("01")>  _
		Item01
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("02")>  _
		Item02
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("03")>  _
		Item03
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("04")>  _
		Item04
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("05")>  _
		Item05
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("06")>  _
		Item06
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("07")>  _
		Item07
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("08")>  _
		Item08
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("09")>  _
		Item09
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("10")>  _
		Item10
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("11")>  _
		Item11
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("12")>  _
		Item12
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd", IsNullable:=false)>  _
	Public Enum TipoVehiculoEnum
		
		'''<remarks/>
		T
		
		'''<remarks/>
		C
		
        '''<remarks/>
		O
    End Enum

    '''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd"),  _
	 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_Enumerados.xsd", IsNullable:=false)>  _
	Public Enum TituloEnum
		
		'''<remarks/>
		P
		
		'''<remarks/>
		A
		
		'''<remarks/>
		F
		
		'''<remarks/>
		O
	End Enum
End Namespace
