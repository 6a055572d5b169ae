Namespace ticketBai_v1_0
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>  _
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
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>  _
	Public Enum CausaNoSujetaType
		
		'''<remarks/>
		OT
		
		'''<remarks/>
		RL
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>  _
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
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>  _
	Public Enum ClaveTipoRectificativaType
		
		'''<remarks/>
		S
		
		'''<remarks/>
		I
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>  _
	Public Enum CountryType2
		
		'''<remarks/>
		AF
		
		'''<remarks/>
		AL
		
		'''<remarks/>
		DE
		
		'''<remarks/>
		AD
		
		'''<remarks/>
		AO
		
		'''<remarks/>
		AI
		
		'''<remarks/>
		AQ
		
		'''<remarks/>
		AG
		
		'''<remarks/>
		SA
		
		'''<remarks/>
		DZ
		
		'''<remarks/>
		AR
		
		'''<remarks/>
		AM
		
		'''<remarks/>
		AW
		
		'''<remarks/>
		AU
		
		'''<remarks/>
		AT
		
		'''<remarks/>
		AZ
		
		'''<remarks/>
		BS
		
		'''<remarks/>
		BH
		
		'''<remarks/>
		BD
		
		'''<remarks/>
		BB
		
		'''<remarks/>
		BE
		
		'''<remarks/>
		BZ
		
		'''<remarks/>
		BJ
		
		'''<remarks/>
		BM
		
		'''<remarks/>
		BY
		
		'''<remarks/>
		BO
		
		'''<remarks/>
		BA
		
		'''<remarks/>
		BW
		
		'''<remarks/>
		BV
		
		'''<remarks/>
		BR
		
		'''<remarks/>
		BN
		
		'''<remarks/>
		BG
		
		'''<remarks/>
		BF
		
		'''<remarks/>
		BI
		
		'''<remarks/>
		BT
		
		'''<remarks/>
		CV
		
		'''<remarks/>
		KY
		
		'''<remarks/>
		KH
		
		'''<remarks/>
		CM
		
		'''<remarks/>
		CA
		
		'''<remarks/>
		CF
		
		'''<remarks/>
		CC
		
		'''<remarks/>
		CO
		
		'''<remarks/>
		KM
		
		'''<remarks/>
		CG
		
		'''<remarks/>
		CD
		
		'''<remarks/>
		CK
		
		'''<remarks/>
		KP
		
		'''<remarks/>
		KR
		
		'''<remarks/>
		CI
		
		'''<remarks/>
		CR
		
		'''<remarks/>
		HR
		
		'''<remarks/>
		CU
		
		'''<remarks/>
		TD
		
		'''<remarks/>
		CZ
		
		'''<remarks/>
		CL
		
		'''<remarks/>
		CN
		
		'''<remarks/>
		CY
		
		'''<remarks/>
		CW
		
		'''<remarks/>
		DK
		
		'''<remarks/>
		DM
		
		'''<remarks/>
		[DO]
		
		'''<remarks/>
		EC
		
		'''<remarks/>
		EG
		
		'''<remarks/>
		AE
		
		'''<remarks/>
		ER
		
		'''<remarks/>
		SK
		
		'''<remarks/>
		SI
		
		'''<remarks/>
		ES
		
		'''<remarks/>
		US
		
		'''<remarks/>
		EE
		
		'''<remarks/>
		ET
		
		'''<remarks/>
		FO
		
		'''<remarks/>
		PH
		
		'''<remarks/>
		FI
		
		'''<remarks/>
		FJ
		
		'''<remarks/>
		FR
		
		'''<remarks/>
		GA
		
		'''<remarks/>
		GM
		
		'''<remarks/>
		GE
		
		'''<remarks/>
		GS
		
		'''<remarks/>
		GH
		
		'''<remarks/>
		GI
		
		'''<remarks/>
		GD
		
		'''<remarks/>
		GR
		
		'''<remarks/>
		GL
		
		'''<remarks/>
		GU
		
		'''<remarks/>
		GT
		
		'''<remarks/>
		GG
		
		'''<remarks/>
		GN
		
		'''<remarks/>
		GQ
		
		'''<remarks/>
		GW
		
		'''<remarks/>
		GY
		
		'''<remarks/>
		HT
		
		'''<remarks/>
		HM
		
		'''<remarks/>
		HN
		
		'''<remarks/>
		HK
		
		'''<remarks/>
		HU
		
		'''<remarks/>
		[IN]
		
		'''<remarks/>
		ID
		
		'''<remarks/>
		IR
		
		'''<remarks/>
		IQ
		
		'''<remarks/>
		IE
		
		'''<remarks/>
		IM
		
		'''<remarks/>
		[IS]
		
		'''<remarks/>
		IL
		
		'''<remarks/>
		IT
		
		'''<remarks/>
		JM
		
		'''<remarks/>
		JP
		
		'''<remarks/>
		JE
		
		'''<remarks/>
		JO
		
		'''<remarks/>
		KZ
		
		'''<remarks/>
		KE
		
		'''<remarks/>
		KG
		
		'''<remarks/>
		KI
		
		'''<remarks/>
		KW
		
		'''<remarks/>
		LA
		
		'''<remarks/>
		LS
		
		'''<remarks/>
		LV
		
		'''<remarks/>
		LB
		
		'''<remarks/>
		LR
		
		'''<remarks/>
		LY
		
		'''<remarks/>
		LI
		
		'''<remarks/>
		LT
		
		'''<remarks/>
		LU
		
		'''<remarks/>
		XG
		
		'''<remarks/>
		MO
		
		'''<remarks/>
		MK
		
		'''<remarks/>
		MG
		
		'''<remarks/>
		MY
		
		'''<remarks/>
		MW
		
		'''<remarks/>
		MV
		
		'''<remarks/>
		ML
		
		'''<remarks/>
		MT
		
		'''<remarks/>
		FK
		
		'''<remarks/>
		MP
		
		'''<remarks/>
		MA
		
		'''<remarks/>
		MH
		
		'''<remarks/>
		MU
		
		'''<remarks/>
		MR
		
		'''<remarks/>
		YT
		
		'''<remarks/>
		UM
		
		'''<remarks/>
		MX
		
		'''<remarks/>
		FM
		
		'''<remarks/>
		MD
		
		'''<remarks/>
		MC
		
		'''<remarks/>
		MN
		
		'''<remarks/>
		[ME]
		
		'''<remarks/>
		MS
		
		'''<remarks/>
		MZ
		
		'''<remarks/>
		MM
		
		'''<remarks/>
		NA
		
		'''<remarks/>
		NR
		
		'''<remarks/>
		CX
		
		'''<remarks/>
		NP
		
		'''<remarks/>
		NI
		
		'''<remarks/>
		NE
		
		'''<remarks/>
		NG
		
		'''<remarks/>
		NU
		
		'''<remarks/>
		NF
		
		'''<remarks/>
		NO
		
		'''<remarks/>
		NC
		
		'''<remarks/>
		NZ
		
		'''<remarks/>
		IO
		
		'''<remarks/>
		OM
		
		'''<remarks/>
		NL
		
		'''<remarks/>
		BQ
		
		'''<remarks/>
		PK
		
		'''<remarks/>
		PW
		
		'''<remarks/>
		PA
		
		'''<remarks/>
		PG
		
		'''<remarks/>
		PY
		
		'''<remarks/>
		PE
		
		'''<remarks/>
		PN
		
		'''<remarks/>
		PF
		
		'''<remarks/>
		PL
		
		'''<remarks/>
		PT
		
		'''<remarks/>
		PR
		
		'''<remarks/>
		QA
		
		'''<remarks/>
		GB
		
		'''<remarks/>
		RW
		
		'''<remarks/>
		RO
		
		'''<remarks/>
		RU
		
		'''<remarks/>
		SB
		
		'''<remarks/>
		SV
		
		'''<remarks/>
		WS
		
		'''<remarks/>
		[AS]
		
		'''<remarks/>
		KN
		
		'''<remarks/>
		SM
		
		'''<remarks/>
		SX
		
		'''<remarks/>
		PM
		
		'''<remarks/>
		VC
		
		'''<remarks/>
		SH
		
		'''<remarks/>
		LC
		
		'''<remarks/>
		ST
		
		'''<remarks/>
		SN
		
		'''<remarks/>
		RS
		
		'''<remarks/>
		SC
		
		'''<remarks/>
		SL
		
		'''<remarks/>
		SG
		
		'''<remarks/>
		SY
		
		'''<remarks/>
		SO
		
		'''<remarks/>
		LK
		
		'''<remarks/>
		SZ
		
		'''<remarks/>
		ZA
		
		'''<remarks/>
		SD
		
		'''<remarks/>
		SS
		
		'''<remarks/>
		SE
		
		'''<remarks/>
		CH
		
		'''<remarks/>
		SR
		
		'''<remarks/>
		TH
		
		'''<remarks/>
		TW
		
		'''<remarks/>
		TZ
		
		'''<remarks/>
		TJ
		
		'''<remarks/>
		PS
		
		'''<remarks/>
		TF
		
		'''<remarks/>
		TL
		
		'''<remarks/>
		TG
		
		'''<remarks/>
		TK
		
		'''<remarks/>
		[TO]
		
		'''<remarks/>
		TT
		
		'''<remarks/>
		TN
		
		'''<remarks/>
		TC
		
		'''<remarks/>
		TM
		
		'''<remarks/>
		TR
		
		'''<remarks/>
		TV
		
		'''<remarks/>
		UA
		
		'''<remarks/>
		UG
		
		'''<remarks/>
		UY
		
		'''<remarks/>
		UZ
		
		'''<remarks/>
		VU
		
		'''<remarks/>
		VA
		
		'''<remarks/>
		VE
		
		'''<remarks/>
		VN
		
		'''<remarks/>
		VG
		
		'''<remarks/>
		VI
		
		'''<remarks/>
		WF
		
		'''<remarks/>
		YE
		
		'''<remarks/>
		DJ
		
		'''<remarks/>
		ZM
		
		'''<remarks/>
		ZW
		
		'''<remarks/>
		QU
		
		'''<remarks/>
		XB
		
		'''<remarks/>
		XU
		
		'''<remarks/>
		XN
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>  _
	Public Enum EmitidaPorTercerosType
		
		'''<remarks/>
		T
		
		'''<remarks/>
		N
		
		'''<remarks/>
		D
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>  _
	Public Enum IDTypeType
		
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
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>  _
	Public Enum IdOperacionesTrascendenciaTributariaType
		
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
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("13")>  _
		Item13
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("14")>  _
		Item14
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("15")>  _
		Item15
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("51")>  _
		Item51
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("52")>  _
		Item52
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>  _
	Public Enum SiNoType
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>  _
	Public Enum TipoOperacionSujetaNoExentaType
		
		'''<remarks/>
		S1
		
		'''<remarks/>
		S2
	End Enum
End Namespace
