/*
 * Hosts a COM control in Windows Forms and forwards four chart methods to it. AttachInterfaces
 * stores the control's interface in ocx, and CreateSink and DetachSink open and close an event
 * connection. Each forwarding method checks ocx first, so calling one before the control exists,
 * or after attaching failed, throws InvalidActiveXStateException.
 */
namespace AxTeeChart5VBCtl
{
	using System;
	using System.ComponentModel;
	using System.Windows.Forms;
	using System.Windows.Forms.Design;
	using System.Windows.Forms.ComponentModel.Com2Interop;
	
	
	[System.Windows.Forms.AxHost.ClsidAttribute("{a97cdea4-248c-11d6-959d-006008a7eed4}")]
[DesignTimeVisible(true)]	
	public class AxTeeChartFrm : System.Windows.Forms.AxHost
	{
		/// <summary>
		/// Null until AttachInterfaces succeeds, and each public method tests this.
		/// </summary>
		private TeeChart5VBCtl._TeeChartFrm ocx;
		
		private AxTeeChartFrmEventMulticaster eventMulticaster;
		
		/// <summary>
		/// Holds the connection opened in CreateSink so that DetachSink can close it.
		/// </summary>
		private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
		
		public AxTeeChartFrm() : 
				base("a97cdea4-248c-11d6-959d-006008a7eed4")
		{
		}
		
		public virtual void set_SaveFile(string filepath, string param0)
		{
			if ((ocx == null))
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("set_SaveFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.set_SaveFile(filepath, param0);
		}
		
		public virtual void MySaveToFile(string filepath, string filename)
		{
			if ((ocx == null))
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MySaveToFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.MySaveToFile(filepath, filename);
		}
		
		public virtual void ChangeBackDrop(string filename)
		{
			if ((ocx == null))
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ChangeBackDrop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.ChangeBackDrop(filename);
		}
		
		public virtual object MyStreamChart(short outputType)
		{
			if ((ocx == null))
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MyStreamChart", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.MyStreamChart(outputType);
		}
		
		protected override void CreateSink()
		{
			try
			{
				this.eventMulticaster = new AxTeeChartFrmEventMulticaster(this);
				// This call reads this.ocx, so it can connect only after AttachInterfaces has set
				// it. Any failure is swallowed, which leaves cookie null and delivers no events.
				this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(TeeChart5VBCtl.__TeeChartFrm));
			}
			catch (System.Exception)
			{
			}
		}
		
		protected override void DetachSink()
		{
			try
			{
				// If CreateSink failed, cookie is null, and the exception this raises is swallowed
				// here.
				this.cookie.Disconnect();
			}
			catch (System.Exception)
			{
			}
		}
		
		protected override void AttachInterfaces()
		{
			try
			{
				// If the cast fails, ocx stays null.
				this.ocx = ((TeeChart5VBCtl._TeeChartFrm)(this.GetOcx()));
			}
			catch (System.Exception)
			{
			}
		}
	}
}
