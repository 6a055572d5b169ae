Namespace ticketBai_v1_2
	
	''' <summary>
	''' Emission-schema enumerations that XmlSerializer writes by member name, since none carries an
	''' XmlEnum attribute: CausaExencionType.E30 appears as "E30". Renaming a member therefore
	''' changes the XML, and text matching no member raises an error on reading. These types have no
	''' XmlRoot attribute, unlike the LROE enumerations, so they are serialized as fields of other
	''' types. Integer values follow declaration order from zero, so E30 is 6, not 30.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
	Public Enum CausaExencionType
		
		'''<remarks/>
		E1
		
		'''<remarks/>
		E2
		
		'''<remarks/>
		E3
		
		'''<remarks/>
		E4
		
		'''<remarks/>
		E5
		
		'''<remarks/>
		E6
		
		'''<remarks/>
		E30
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
	Public Enum CausaNoSujetaType
		
		'''<remarks/>
		OT
		
		'''<remarks/>
		RL
		
		'''<remarks/>
		VT
		
		'''<remarks/>
		IE
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
	Public Enum ClaveTipoFacturaType
		
		'''<remarks/>
		R1
		
		'''<remarks/>
		R2
		
		'''<remarks/>
		R3
		
		'''<remarks/>
		R4
		
		'''<remarks/>
		R5
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
	Public Enum ClaveTipoRectificativaType
		
		'''<remarks/>
		S
		
		'''<remarks/>
		I
	End Enum
	
End Namespace
