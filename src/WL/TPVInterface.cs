using System;
using System.Runtime.InteropServices;

namespace WL 
{
	/// <summary>
	/// Classe TPVClient
	/// </summary>
	[Guid("88CF6C2D-188E-4CBF-951C-3368A40A3889")]
	public class TPVClient : WDClasse, ITPVClientInterface
	{
		protected internal static int m_nIdentifier = -1;

		static TPVClient()
		{
			m_nIdentifier = CClasseWDL.nInitWDL("", "TPVInterface.WDL", 0, -1);
		}

		protected internal CClasseWDL m_clClasseWDL = new CClasseWDL();

		protected internal TPVClient(CClasseWDL clWDL)
		{
		}

		/// <summary>
		/// Constructeur
		/// </summary>
		public TPVClient()
			:base()
		{
			CClasseWDL.PrepareAppel();
			m_clClasseWDL.AlloueInstance(m_nIdentifier, "TPVClient");
		}


		#region M閠hodes
		/// <summary>
		/// Transacci坦 de LAN Test
		/// </summary>
		public bool TransactionLanTest()
		{
			CClasseWDL.PrepareAppel();
			m_clClasseWDL.AppelMethodeInstance("TransactionLanTest", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Obtenci坦 de datos resultantes de una transacci坦
		/// </summary>
		public string GetResults(int nParameter)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(nParameter);
			m_clClasseWDL.AppelMethodeInstance("GetResults", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(string));
			return (string)Convert.ChangeType(returnedValue, typeof(string));
		}

		/// <summary>
		/// Comprobaci坦 de BIN
		/// </summary>
		public bool TestBIN()
		{
			CClasseWDL.PrepareAppel();
			m_clClasseWDL.AppelMethodeInstance("TestBIN", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de Report
		/// </summary>
		public bool TransactionReport(DateTime dDateInit, DateTime dDateEnd)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(dDateInit);
			CClasseWDL.AddParam(dDateEnd);
			m_clClasseWDL.AppelMethodeInstance("TransactionReport", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de Modificaci坦 de Banco por Defecto
		/// </summary>
		public bool TransactionDefaultBank(int nBank, bool bCenter)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(nBank);
			CClasseWDL.AddParam(bCenter);
			m_clClasseWDL.AppelMethodeInstance("TransactionDefaultBank", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de copias
		/// </summary>
		public bool TransactionCopy(int nBank, string sDocument, bool bABAOperation)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(nBank);
			CClasseWDL.AddParam(sDocument);
			CClasseWDL.AddParam(bABAOperation);
			m_clClasseWDL.AppelMethodeInstance("TransactionCopy", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de Cierre de Sesi坦
		/// </summary>
		public bool TransactionSessionClose(int nBank)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(nBank);
			m_clClasseWDL.AppelMethodeInstance("TransactionSessionClose", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de pago
		/// </summary>
		public bool TransactionPayment(double rAmount, int nBank, string sDocument)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(rAmount);
			CClasseWDL.AddParam(nBank);
			CClasseWDL.AddParam(sDocument);
			m_clClasseWDL.AppelMethodeInstance("TransactionPayment", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Creaci坦 de documento para TPV
		/// </summary>
		public string CreateDocument()
		{
			CClasseWDL.PrepareAppel();
			m_clClasseWDL.AppelMethodeInstance("CreateDocument", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(string));
			return (string)Convert.ChangeType(returnedValue, typeof(string));
		}

		/// <summary>
		/// Transacci坦 de refund
		/// </summary>
		public bool TransactionRefund(double rAmount, int nBank, string sDocument, bool bABAOperation)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(rAmount);
			CClasseWDL.AddParam(nBank);
			CClasseWDL.AddParam(sDocument);
			CClasseWDL.AddParam(bABAOperation);
			m_clClasseWDL.AppelMethodeInstance("TransactionRefund", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de preautorizaci坦
		/// </summary>
		public bool TransactionPrePayment(double rAmount, int nBank, string sDocument)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(rAmount);
			CClasseWDL.AddParam(nBank);
			CClasseWDL.AddParam(sDocument);
			m_clClasseWDL.AppelMethodeInstance("TransactionPrePayment", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de cancelaci坦 de preautorizaci坦
		/// </summary>
		public bool TransactionPrePayCancel(double rAmount, int nBank, string sDocument, bool bABAOperation)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(rAmount);
			CClasseWDL.AddParam(nBank);
			CClasseWDL.AddParam(sDocument);
			CClasseWDL.AddParam(bABAOperation);
			m_clClasseWDL.AppelMethodeInstance("TransactionPrePayCancel", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de confirmaci坦 de preautorizaci坦
		/// </summary>
		public bool TransactionPrePayConfirm(double rAmount, int nBank, string sDocument, bool bABAOperation)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(rAmount);
			CClasseWDL.AddParam(nBank);
			CClasseWDL.AddParam(sDocument);
			CClasseWDL.AddParam(bABAOperation);
			m_clClasseWDL.AppelMethodeInstance("TransactionPrePayConfirm", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 con BIN, activaci坦 de PIN Pad
		/// </summary>
		public bool TransactionBINInit(double rAmount)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(rAmount);
			m_clClasseWDL.AppelMethodeInstance("TransactionBINInit", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 con BIN, ejecuci坦 de pago
		/// </summary>
		public bool TransactionBINPayment(int nBank, string sDocument)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(nBank);
			CClasseWDL.AddParam(sDocument);
			m_clClasseWDL.AppelMethodeInstance("TransactionBINPayment", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 con BIN, preautorizaci坦
		/// </summary>
		public bool TransactionBINPrePayment(int nBank, string sDocument)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(nBank);
			CClasseWDL.AddParam(sDocument);
			m_clClasseWDL.AppelMethodeInstance("TransactionBINPrePayment", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦
		/// </summary>
		public string Transaction(string sMsg)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(sMsg);
			m_clClasseWDL.AppelMethodeInstance("Transaction", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(string));
			return (string)Convert.ChangeType(returnedValue, typeof(string));
		}

		/// <summary>
		/// Inicializaci坦 del TPV Virtual
		/// </summary>
		public void Init(string sClient, string sCenter, string sTerminal, string sSerial, string sIPServer, int nToServer, int nComPort, int nToPinPad)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(sClient);
			CClasseWDL.AddParam(sCenter);
			CClasseWDL.AddParam(sTerminal);
			CClasseWDL.AddParam(sSerial);
			CClasseWDL.AddParam(sIPServer);
			CClasseWDL.AddParam(nToServer);
			CClasseWDL.AddParam(nComPort);
			CClasseWDL.AddParam(nToPinPad);
			m_clClasseWDL.AppelMethodeInstance("Init", 0);
		}

		/// <summary>
		/// Transacci坦 de totales
		/// </summary>
		public bool TransactionTotals(int nBank)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(nBank);
			m_clClasseWDL.AppelMethodeInstance("TransactionTotals", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de totales locales
		/// </summary>
		public bool TransactionLocalTotals(DateTime dDateInit, int nBank)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(dDateInit);
			CClasseWDL.AddParam(nBank);
			m_clClasseWDL.AppelMethodeInstance("TransactionLocalTotals", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de distribuci坦
		/// </summary>
		public bool TransactionDistribution(int nMode, string sData)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(nMode);
			CClasseWDL.AddParam(sData);
			m_clClasseWDL.AppelMethodeInstance("TransactionDistribution", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Transacci坦 de Report de Sesi坦
		/// </summary>
		public bool TransactionSessionReport(bool bPreviousSession)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(bPreviousSession);
			m_clClasseWDL.AppelMethodeInstance("TransactionSessionReport", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}

		/// <summary>
		/// Obtenci坦 de BIN
		/// </summary>
		public string GetBin()
		{
			CClasseWDL.PrepareAppel();
			m_clClasseWDL.AppelMethodeInstance("GetBin", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(string));
			return (string)Convert.ChangeType(returnedValue, typeof(string));
		}

		/// <summary>
		/// Obtenci坦 de nombre de banco
		/// </summary>
		public string GetBankName()
		{
			CClasseWDL.PrepareAppel();
			m_clClasseWDL.AppelMethodeInstance("GetBankName", 1);

			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(string));
			return (string)Convert.ChangeType(returnedValue, typeof(string));
		}

		/// <summary>
		/// Comprobaci坦 con host
		/// </summary>
		public bool TransactionHostTest(ref int nBank)
		{
			CClasseWDL.PrepareAppel();
			CClasseWDL.AddParam(nBank);
			m_clClasseWDL.AppelMethodeInstance("TransactionHostTest", 1);

			nBank = (int)CClasseWDL.pGetParam(0);
			object returnedValue = CClasseWDL.pGetReturnedValue(typeof(bool));
			return (bool)Convert.ChangeType(returnedValue, typeof(bool));
		}
		#endregion
	}

	/// <summary>
	/// Interface ITPVClient
	/// </summary>
	[Guid("D8F067D4-5F9C-4C9E-A9EE-717CB4E7F659")]
	public interface ITPVClientInterface
	{
		/// <summary>
		/// Transacci坦 de LAN Test
		/// </summary>
		bool TransactionLanTest();
		/// <summary>
		/// Obtenci坦 de datos resultantes de una transacci坦
		/// </summary>
		string GetResults(int nParameter);
		/// <summary>
		/// Comprobaci坦 de BIN
		/// </summary>
		bool TestBIN();
		/// <summary>
		/// Transacci坦 de Report
		/// </summary>
		bool TransactionReport(DateTime dDateInit, DateTime dDateEnd);
		/// <summary>
		/// Transacci坦 de Modificaci坦 de Banco por Defecto
		/// </summary>
		bool TransactionDefaultBank(int nBank, bool bCenter);
		/// <summary>
		/// Transacci坦 de copias
		/// </summary>
		bool TransactionCopy(int nBank, string sDocument, bool bABAOperation);
		/// <summary>
		/// Transacci坦 de Cierre de Sesi坦
		/// </summary>
		bool TransactionSessionClose(int nBank);
		/// <summary>
		/// Transacci坦 de pago
		/// </summary>
		bool TransactionPayment(double rAmount, int nBank, string sDocument);
		/// <summary>
		/// Creaci坦 de documento para TPV
		/// </summary>
		string CreateDocument();
		/// <summary>
		/// Transacci坦 de refund
		/// </summary>
		bool TransactionRefund(double rAmount, int nBank, string sDocument, bool bABAOperation);
		/// <summary>
		/// Transacci坦 de preautorizaci坦
		/// </summary>
		bool TransactionPrePayment(double rAmount, int nBank, string sDocument);
		/// <summary>
		/// Transacci坦 de cancelaci坦 de preautorizaci坦
		/// </summary>
		bool TransactionPrePayCancel(double rAmount, int nBank, string sDocument, bool bABAOperation);
		/// <summary>
		/// Transacci坦 de confirmaci坦 de preautorizaci坦
		/// </summary>
		bool TransactionPrePayConfirm(double rAmount, int nBank, string sDocument, bool bABAOperation);
		/// <summary>
		/// Transacci坦 con BIN, activaci坦 de PIN Pad
		/// </summary>
		bool TransactionBINInit(double rAmount);
		/// <summary>
		/// Transacci坦 con BIN, ejecuci坦 de pago
		/// </summary>
		bool TransactionBINPayment(int nBank, string sDocument);
		/// <summary>
		/// Transacci坦 con BIN, preautorizaci坦
		/// </summary>
		bool TransactionBINPrePayment(int nBank, string sDocument);
		/// <summary>
		/// Transacci坦
		/// </summary>
		string Transaction(string sMsg);
		/// <summary>
		/// Inicializaci坦 del TPV Virtual
		/// </summary>
		void Init(string sClient, string sCenter, string sTerminal, string sSerial, string sIPServer, int nToServer, int nComPort, int nToPinPad);
		/// <summary>
		/// Transacci坦 de totales
		/// </summary>
		bool TransactionTotals(int nBank);
		/// <summary>
		/// Transacci坦 de totales locales
		/// </summary>
		bool TransactionLocalTotals(DateTime dDateInit, int nBank);
		/// <summary>
		/// Transacci坦 de distribuci坦
		/// </summary>
		bool TransactionDistribution(int nMode, string sData);
		/// <summary>
		/// Transacci坦 de Report de Sesi坦
		/// </summary>
		bool TransactionSessionReport(bool bPreviousSession);
		/// <summary>
		/// Obtenci坦 de BIN
		/// </summary>
		string GetBin();
		/// <summary>
		/// Obtenci坦 de nombre de banco
		/// </summary>
		string GetBankName();
		/// <summary>
		/// Comprobaci坦 con host
		/// </summary>
		bool TransactionHostTest(ref int nBank);

	}
}
