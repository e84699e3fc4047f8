using System;
using System.Collections;
using System.Diagnostics;
using System.Data.OleDb;
using DevExpress.XtraEditors;
using System.IO.Ports;
using System.Threading;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using PA.My;

namespace PA
{
	[StandardModule]
	internal sealed class tapii
	{
		public delegate void SendingEventHandler(bool Done);

		public delegate void DataReceivedEventHandler(string Message);

		[CompilerGenerated]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("SMSPort")]
		private static SerialPort _SMSPort;

		private static Thread SMSThread;

		private static Thread ReadThread;

		private static bool _Wait;

		[CompilerGenerated]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private static SendingEventHandler SendingEvent;

		[CompilerGenerated]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private static DataReceivedEventHandler DataReceivedEvent;

		public static int iTapiCustNo;

		public static string gPhoneNumber;

		public static bool gTapiRunning;

		public static TAPI3Lib.ITTAPI gobjTapi1;

		public static TAPI3Lib.ITAddress gobjAddress1;

		public static int lngCallNot;

		public static TAPI3Lib.ITCallHub gHub;

		[CompilerGenerated]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		[AccessedThroughProperty("clTapi")]
		private static TAPI3Lib.TAPI _clTapi;

		public static TAPI3Lib.ITCollection objCollAddresses;

		public const int MyTapiEvents = 111;

		private static ArrayList arTapiCust;

		static tapii()
		{
			_Wait = false;
			gTapiRunning = false;
			_clTapi = null;
			arTapiCust = new ArrayList();
		}

		private static SerialPort SMSPort
		{
			[CompilerGenerated]
			get
			{
				return _SMSPort;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[CompilerGenerated]
			set
			{
				_SMSPort = value;
			}
		}

		public static event SendingEventHandler Sending
		{
			add
			{
				// Lock-free add: retries the compare-exchange until no other thread has replaced
				// the handler list between the read and the write.
				SendingEventHandler sendingEventHandler = SendingEvent;
				SendingEventHandler sendingEventHandler2;
				do
				{
					sendingEventHandler2 = sendingEventHandler;
					SendingEventHandler value2 = (SendingEventHandler)System.Delegate.Combine(sendingEventHandler2, value);
					sendingEventHandler = Interlocked.CompareExchange(ref SendingEvent, value2, sendingEventHandler2);
				}
				while ((object)sendingEventHandler != sendingEventHandler2);
			}
			remove
			{
				// Same retry loop as the add accessor, so a concurrent add or remove is never
				// lost.
				SendingEventHandler sendingEventHandler = SendingEvent;
				SendingEventHandler sendingEventHandler2;
				do
				{
					sendingEventHandler2 = sendingEventHandler;
					SendingEventHandler value2 = (SendingEventHandler)System.Delegate.Remove(sendingEventHandler2, value);
					sendingEventHandler = Interlocked.CompareExchange(ref SendingEvent, value2, sendingEventHandler2);
				}
				while ((object)sendingEventHandler != sendingEventHandler2);
			}
		}

		public static event DataReceivedEventHandler DataReceived
		{
			add
			{
				DataReceivedEventHandler dataReceivedEventHandler = DataReceivedEvent;
				DataReceivedEventHandler dataReceivedEventHandler2;
				do
				{
					dataReceivedEventHandler2 = dataReceivedEventHandler;
					DataReceivedEventHandler value2 = (DataReceivedEventHandler)System.Delegate.Combine(dataReceivedEventHandler2, value);
					dataReceivedEventHandler = Interlocked.CompareExchange(ref DataReceivedEvent, value2, dataReceivedEventHandler2);
				}
				while ((object)dataReceivedEventHandler != dataReceivedEventHandler2);
			}
			remove
			{
				DataReceivedEventHandler dataReceivedEventHandler = DataReceivedEvent;
				DataReceivedEventHandler dataReceivedEventHandler2;
				do
				{
					dataReceivedEventHandler2 = dataReceivedEventHandler;
					DataReceivedEventHandler value2 = (DataReceivedEventHandler)System.Delegate.Remove(dataReceivedEventHandler2, value);
					dataReceivedEventHandler = Interlocked.CompareExchange(ref DataReceivedEvent, value2, dataReceivedEventHandler2);
				}
				while ((object)dataReceivedEventHandler != dataReceivedEventHandler2);
			}
		}


		/// <summary>
		/// One customer row as loaded for matching; the setters convert with VB rules, so a DBNull
		/// or non-numeric cust_no throws here.
		/// </summary>
		public class TapiCustomer
		{
			private int _cust_no;

			private string _cust_title;

			private string _cust_forename;

			private string _cust_surname;

			private string _cust_telno_home;

			private string _cust_telno_work;

			private string _cust_telno_mobile;

			private string _cust_telno_mobile2;

			public object cust_no
			{
				get
				{
					return _cust_no;
				}
				set
				{
					_cust_no = Conversions.ToInteger(value);
				}
			}

			public object cust_title
			{
				get
				{
					return _cust_title;
				}
				set
				{
					_cust_title = Conversions.ToString(value);
				}
			}

			public object cust_forename
			{
				get
				{
					return _cust_forename;
				}
				set
				{
					_cust_forename = Conversions.ToString(value);
				}
			}

			public object cust_surname
			{
				get
				{
					return _cust_surname;
				}
				set
				{
					_cust_surname = Conversions.ToString(value);
				}
			}

			public object cust_telno_home
			{
				get
				{
					return _cust_telno_home;
				}
				set
				{
					_cust_telno_home = Conversions.ToString(value);
				}
			}

			public object cust_telno_work
			{
				get
				{
					return _cust_telno_work;
				}
				set
				{
					_cust_telno_work = Conversions.ToString(value);
				}
			}

			public object cust_telno_mobile
			{
				get
				{
					return _cust_telno_mobile;
				}
				set
				{
					_cust_telno_mobile = Conversions.ToString(value);
				}
			}

			public object cust_telno_mobile2
			{
				get
				{
					return _cust_telno_mobile2;
				}
				set
				{
					_cust_telno_mobile2 = Conversions.ToString(value);
				}
			}

			public TapiCustomer()
			{
			}
		}

		/// <summary>
		/// Opens the named serial port, sends a single AT command and closes it again; a port that
		/// is already open or missing makes Open throw to the caller.
		/// </summary>
		public static void NewPort(ref string COMMPORT)
		{
			SMSPort = new SerialPort();
			SerialPort sMSPort = SMSPort;
			sMSPort.PortName = COMMPORT;
			sMSPort.BaudRate = 9600;
			sMSPort.Parity = Parity.None;
			sMSPort.DataBits = 8;
			sMSPort.StopBits = StopBits.One;
			sMSPort.Handshake = Handshake.RequestToSend;
			sMSPort.DtrEnable = true;
			sMSPort.RtsEnable = true;
			sMSPort.NewLine = "\r\n";
			// Only the local alias is cleared; SMSPort still holds the configured port used below.
			sMSPort = null;
			SMSPort.Open();
			// WriteLine appends NewLine, so the modem receives the command followed by "\r\r\n".
			SMSPort.WriteLine("AT+VCID=1\r");
			SMSPort.Close();
		}

		public static TAPI3Lib.TAPI clTapi
		{
			get
			{
				return _clTapi;
			}
		}

		/// <summary>
		/// The list is always cleared first, so with no TAPI session the combo ends up empty rather
		/// than showing stale devices.
		/// </summary>
		public static void pr_load_tapi_devices(ComboBoxEdit cmb)
		{
			((CollectionBase)cmb.Properties.Items).Clear();
			if (clTapi == null)
			{
				return;
			}
			try
			{
				IEnumerator enumerator = default(IEnumerator);
				try
				{
					enumerator = ((IEnumerable)clTapi.Addresses).GetEnumerator();
					while (enumerator.MoveNext())
					{
						TAPI3Lib.ITAddress iTAddress = (TAPI3Lib.ITAddress)enumerator.Current;
						cmb.Properties.Items.Add(iTAddress.AddressName);
					}
				}
				finally
				{
					if (enumerator is IDisposable)
					{
						(enumerator as IDisposable).Dispose();
					}
				}
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception ex2 = ex;
				ProjectData.ClearProjectError();
			}
		}

		/// <summary>
		/// The notification handle is unregistered before the reference is dropped; Shutdown is not
		/// called here.
		/// </summary>
		private static void pr_close_tapi()
		{
			try
			{
				if (clTapi != null)
				{
					clTapi.UnregisterNotifications(lngCallNot);
					_clTapi = null;
				}
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception ex2 = ex;
				ProjectData.ClearProjectError();
			}
		}

		/// <summary>
		/// gTapiRunning is reset first and only set back to true when an address name equals the
		/// configured device exactly (case-sensitive), so a missing or renamed device leaves caller
		/// ID off without an error.
		/// </summary>
		public static void pr_start_tapi()
		{
			gTapiRunning = false;
			string text = inifile.fn_ini_read("Global", "CallerIDDevice");
			// The "disabled" check is case-sensitive; any other value, including an empty one,
			// goes on to start TAPI.
			if (Operators.CompareString(text, "disabled", TextCompare: false) == 0)
			{
				return;
			}
			try
			{
				// An earlier session is torn down before a new one is created, so repeated calls
				// do not stack notification registrations.
				if (clTapi != null)
				{
					if (lngCallNot != 0)
					{
						clTapi.UnregisterNotifications(lngCallNot);
					}
					clTapi.Shutdown();
				}
				lngCallNot = 0;
				_clTapi = null;
				Console.WriteLine("Start TAPI");
				gobjTapi1 = new TAPI3Lib.TAPIClass();
				gobjTapi1.Initialize();
				// The filter must match MyTapiEvents (111); events outside it never reach
				// TapiEvents.
				gobjTapi1.EventFilter = 111;
				_clTapi = (TAPI3Lib.TAPI)gobjTapi1;
				gobjTapi1 = null;
				IEnumerator enumerator = default(IEnumerator);
				try
				{
					enumerator = ((IEnumerable)clTapi.Addresses).GetEnumerator();
					while (enumerator.MoveNext())
					{
						TAPI3Lib.ITAddress iTAddress = (TAPI3Lib.ITAddress)enumerator.Current;
						if (Operators.CompareString(iTAddress.AddressName, text, TextCompare: false) != 0)
						{
							continue;
						}
						// No break: if several addresses share the configured name, each is
						// registered and lngCallNot keeps only the last handle.
						lngCallNot = clTapi.RegisterCallNotifications(iTAddress, true, true, 16, 1);
						gTapiRunning = true;
					}
				}
				finally
				{
					if (enumerator is IDisposable)
					{
						(enumerator as IDisposable).Dispose();
					}
				}
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception ex2 = ex;
				MyProject.Forms.frmXMainMDI.AlertMsg.Show(MyProject.Forms.frmXMainMDI, "PetAdmin", "CALLER ID start up failed.");
				ProjectData.ClearProjectError();
			}
		}

		/// <summary>
		/// Handles TAPI events; the cases apart from caller-info changes only log to the console.
		/// </summary>
		private static void TapiEvents(TAPI3Lib.TAPI_EVENT TapiEvent, object pEvent)
		{
			try
			{
				switch (TapiEvent)
				{
				case TAPI3Lib.TAPI_EVENT.TE_ADDRESS:
					Console.WriteLine(Operators.ConcatenateObject(Conversions.ToString(DateAndTime.Now) + " Address_Event: ", NewLateBinding.LateGet(pEvent, null, "Event", new object[0], null, null, null)));
					break;
				case TAPI3Lib.TAPI_EVENT.TE_CALLNOTIFICATION:
					Console.WriteLine(Operators.ConcatenateObject(Conversions.ToString(DateAndTime.Now) + " CallNotification_Event: ", NewLateBinding.LateGet(pEvent, null, "Event", new object[0], null, null, null)));
					break;
				case TAPI3Lib.TAPI_EVENT.TE_CALLSTATE:
					Console.WriteLine(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Conversions.ToString(DateAndTime.Now) + " CallState_Event - State: ", NewLateBinding.LateGet(pEvent, null, "State", new object[0], null, null, null)), " Cause: "), NewLateBinding.LateGet(pEvent, null, "Cause", new object[0], null, null, null)));
					break;
				case TAPI3Lib.TAPI_EVENT.TE_CALLHUB:
					Console.WriteLine(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Conversions.ToString(DateAndTime.Now) + " CallHub_Event: ", NewLateBinding.LateGet(pEvent, null, "Event", new object[0], null, null, null)), " Calls: "), NewLateBinding.LateGet(NewLateBinding.LateGet(pEvent, null, "CallHub", new object[0], null, null, null), null, "NumCalls", new object[0], null, null, null)), " State: "), NewLateBinding.LateGet(NewLateBinding.LateGet(pEvent, null, "CallHub", new object[0], null, null, null), null, "State", new object[0], null, null, null)));
					break;
				case TAPI3Lib.TAPI_EVENT.TE_CALLINFOCHANGE:
					// Only cause 14 is used to read the caller's number; other info changes are
					// ignored.
					if (Operators.ConditionalCompareObjectEqual(NewLateBinding.LateGet(pEvent, null, "Cause", new object[0], null, null, null), 14, TextCompare: false))
					{
						// When TAPI has been switched off the number is not stored, so
						// gPhoneNumber keeps the previous caller.
						if (gTapiRunning)
						{
							gPhoneNumber = Conversions.ToString(NewLateBinding.LateGet(NewLateBinding.LateGet(pEvent, null, "call", new object[0], null, null, null), null, "CallInfoString", new object[1] { TAPI3Lib.CALLINFO_STRING.CIS_CALLERIDNUMBER }, null, null, null));
							Console.WriteLine(Conversions.ToString(DateAndTime.Now) + " CALLINFO_STRING.CIS_CALLERIDNUMBER: " + gPhoneNumber);
						}
						else
						{
							Console.WriteLine(Conversions.ToString(DateAndTime.Now) + " Ignore caller ID as TAPI switched off");
						}
					}
					break;
				default:
					Console.WriteLine("Other Event not handled");
					// An unexpected event type restarts the whole TAPI session.
					pr_start_tapi();
					break;
				}
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception ex2 = ex;
				MyProject.Forms.frmXMainMDI.AlertMsg.Show(MyProject.Forms.frmXMainMDI, "PetAdmin", "CALLER ID - problem with event number: " + Conversions.ToString((int)TapiEvent));
				ProjectData.ClearProjectError();
			}
		}

		/// <summary>
		/// Keeps ASCII digits 0-9 only, e.g. "+44 (0)1234-567" gives "4401234567"; an empty input
		/// gives "".
		/// </summary>
		private static string fn_phonedigits(string Text)
		{
			checked
			{
				string text = "";
				int num = Strings.Len(Text);
				for (int i = 1; i <= num; i++)
				{
					int num2 = Strings.Asc(Strings.Mid(Text, i, 1));
					switch (num2)
					{
					case 48:
					case 49:
					case 50:
					case 51:
					case 52:
					case 53:
					case 54:
					case 55:
					case 56:
					case 57:
						text += Strings.Mid(Text, i, 1);
						break;
					}
				}
				return text;
			}
		}

		/// <summary>
		/// Reloads the whole customer table into memory; it must be called again after phone
		/// numbers change, or matching uses the old values.
		/// </summary>
		public static void pr_load_tapi_customers()
		{
			OleDbDataReader oleDbDataReader = common.fn_select("select cust_no, cust_title, cust_forename, cust_surname, cust_telno_home, cust_telno_work, cust_telno_mobile, cust_telno_mobile2 from tblcustomer");
			arTapiCust.Clear();
			while (oleDbDataReader.Read())
			{
				TapiCustomer tapiCustomer = new TapiCustomer();
				tapiCustomer.cust_no = RuntimeHelpers.GetObjectValue(oleDbDataReader["cust_no"]);
				tapiCustomer.cust_title = Convert.ToString(oleDbDataReader["cust_title"]);
				tapiCustomer.cust_forename = Convert.ToString(oleDbDataReader["cust_forename"]);
				tapiCustomer.cust_surname = Convert.ToString(oleDbDataReader["cust_surname"]);
				// Numbers are stored as digits only so they compare with the digits-only caller
				// number in fn_find_tapi_customer.
				tapiCustomer.cust_telno_home = fn_phonedigits(Convert.ToString(oleDbDataReader["cust_telno_home"]));
				tapiCustomer.cust_telno_work = fn_phonedigits(Convert.ToString(oleDbDataReader["cust_telno_work"]));
				tapiCustomer.cust_telno_mobile = fn_phonedigits(Convert.ToString(oleDbDataReader["cust_telno_mobile"]));
				tapiCustomer.cust_telno_mobile2 = fn_phonedigits(Convert.ToString(oleDbDataReader["cust_telno_mobile2"]));
				arTapiCust.Add(tapiCustomer);
			}
			oleDbDataReader.Close();
		}

		/// <summary>
		/// Returns the first cached customer with any phone field containing the caller's digits,
		/// or null when there is no number or no match.
		/// </summary>
		public static TapiCustomer fn_find_tapi_customer()
		{
			string text = fn_phonedigits(gPhoneNumber);
			// Without this guard an empty search string would match every customer.
			if (text.Length == 0)
			{
				return null;
			}
			IEnumerator enumerator = default(IEnumerator);
			try
			{
				enumerator = arTapiCust.GetEnumerator();
				while (enumerator.MoveNext())
				{
					TapiCustomer tapiCustomer = (TapiCustomer)enumerator.Current;
					// Substring match, so a stored "01234567890" matches a caller number
					// "1234567890" with the leading 0 dropped; the first customer in load order
					// wins.
					if (Strings.InStr(Conversions.ToString(tapiCustomer.cust_telno_home), text, CompareMethod.Binary) <= 0 && Strings.InStr(Conversions.ToString(tapiCustomer.cust_telno_work), text, CompareMethod.Binary) <= 0 && Strings.InStr(Conversions.ToString(tapiCustomer.cust_telno_mobile), text, CompareMethod.Binary) <= 0 && Strings.InStr(Conversions.ToString(tapiCustomer.cust_telno_mobile2), text, CompareMethod.Binary) <= 0)
					{
						continue;
					}
					return tapiCustomer;
				}
			}
			finally
			{
				if (enumerator is IDisposable)
				{
					(enumerator as IDisposable).Dispose();
				}
			}
			return null;
		}
	}
}
