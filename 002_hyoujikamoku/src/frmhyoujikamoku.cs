/*
 * Shows a paged list of up to 216 account entries (DataTeigi.kamoku), 15 per page, each with a ○/×
 * button that switches its kakunin flag between 1 and 0. DataTeigi.kamokuno holds the page offset,
 * and dataokikae redraws all 15 rows from it. On load the form allows only one running copy,
 * scales itself to a maximized window, loads the data through Snyusen and puts the company name
 * and business year in the title. The end button calls Snyusen.kamokunyusen(3, 0, 0) and then
 * exits the application.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;

namespace hyoujikamoku
{
	public partial class frmhyoujikamoku : System.Windows.Forms.Form
	{
		public frmhyoujikamoku()
		{
			Load += frmhyoujikamoku_Load;
			InitializeComponent();
		}

		/// <summary>
		/// Buttons are numbered from q + 1, but labels always start from DataTeigi.kamokuno + 1.
		/// Rows past 216 are shown blank.
		/// </summary>
		private void dataokikae(int q)
		{
			// Button1 to Button15 come first in the panel's control order, so the N-th button
			// found here is ButtonN. Button1_Click depends on this order.
			foreach (System.Windows.Forms.Control obj in FlowLayoutPanel1.Controls)
			{
				if (obj is System.Windows.Forms.Button)
				{
					q += 1;
					switch (q)
					{
						case object _ when 1 <= q && q <= 216:
							{
								if (DataTeigi.kamoku[q].kakunin == 1)
								{
									obj.Text = "○";
									obj.ForeColor = System.Drawing.Color.Blue;
								}
								else
								{
									obj.Text = "×";
									obj.ForeColor = System.Drawing.Color.Red;
								}

								break;
							}

						default:
							{
								obj.Text = "";
								break;
							}
					}
				}
			}

			q = DataTeigi.kamokuno;
			foreach (System.Windows.Forms.Control obj in FlowLayoutPanel1.Controls)
			{
				if (obj is System.Windows.Forms.Label)
				{
					q += 1;
					switch (q)
					{
						case object _ when 1 <= q && q <= 216:
							{
								if (DataTeigi.kamoku[q].kakunin == 1)
								{
									obj.ForeColor = System.Drawing.Color.Blue;
								}
								else
								{
									obj.ForeColor = System.Drawing.Color.Red;
								}

								// Conversion.Str gives a positive code a leading space, so the
								// label reads " 101:name".
								obj.Text = Conversion.Str(DataTeigi.kamoku[q].kamokucode) + ":" + DataTeigi.kamoku[q].kamokumei;
								break;
							}

						default:
							{
								obj.Text = "";
								break;
							}
					}
				}
			}
		}

		/// <summary>
		/// The index is the page offset plus the number in the button's name. For example, with
		/// kamokuno = 15, Button3 toggles kamoku[18]. A blank button matches neither symbol, so
		/// clicking it does nothing.
		/// </summary>
		private void Button1_Click(object sender, EventArgs e)
		{
			var obj = (System.Windows.Forms.Button)sender;
			var name = Strings.Trim(obj.Name.Replace("Button", ""));
			string text = obj.Text;
			if (Operators.CompareString(text, "○", false) == 0)
			{
				obj.Text = "×";
				(DataTeigi.kamoku[Convert.ToInt32(Math.Round(DataTeigi.kamokuno + Conversion.Val(name)))]).kakunin = 0;
			}
			else if (Operators.CompareString(text, "×", false) == 0)
			{
				obj.Text = "○";
				(DataTeigi.kamoku[Convert.ToInt32(Math.Round(DataTeigi.kamokuno + Conversion.Val(name)))]).kakunin = 1;
			}
		}

		private void frmhyoujikamoku_Load(object sender, EventArgs e)
		{
			string name = System.Diagnostics.Process.GetCurrentProcess().ProcessName;
			System.Diagnostics.Process[] arr = System.Diagnostics.Process.GetProcessesByName(name);
			// UBound > 0 means at least two processes share this name, so this copy closes.
			if (Information.UBound(arr, 1) > 0)
			{
				Close();
				Dispose();
				ProjectData.EndApp();
			}

			// The client size is read before and after maximizing, and kakudai is given both
			// sizes.
			DataTeigi.maeheight = ClientSize.Height;
			DataTeigi.maewidth = ClientSize.Width;
			WindowState = System.Windows.Forms.FormWindowState.Maximized;
			DataTeigi.goheight = ClientSize.Height;
			DataTeigi.gowidth = ClientSize.Width;
			Height = DataTeigi.goheight;
			Width = DataTeigi.gowidth;
			DataTeigi.kakudai(this, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight, 0f);
			DataTeigi.drvkakunin();
			Snyusen.datanyusen(4, 0);
			string but = Strings.Trim(Conversion.Str(DataTeigi.kaidata.kaisihi));
			string a = DataTeigi.gennentukihi(ref but);
			but = Strings.Trim(Conversion.Str(DataTeigi.kaidata.kimatuhi));
			string b = DataTeigi.gennentukihi(ref but);
			Text += "・・・ 【会社名：　" + Strings.Trim(DataTeigi.kaidata.shogo) + " 】" + "（事業年度：　" + a + "～" + b + "）";
			Snyusen.kamokunyusen(2, 0, 0);
			int q = 0;
			dataokikae(q);
		}

		/// <summary>
		/// Shared by all three buttons; the digit in the name picks the action.
		/// </summary>
		private void btnkakunin1_Click(object sender, EventArgs e)
		{
			var obj = (System.Windows.Forms.Button)sender;
			var name = Strings.Trim(obj.Name.Replace("btnkakunin", ""));
			var shipping = Conversion.Val(name);
			if (shipping == 1d)
			{
				if (DataTeigi.kamokuno >= 1)
				{
					DataTeigi.kamokuno -= 15;
					dataokikae(DataTeigi.kamokuno);
				}
				else
				{
					Interaction.Beep();
				}
			}
			else if (shipping == 2d)
			{
				// At offset 195 the next offset is 210, which is below 216, so the page moves and
				// shows 211–225 with 217 onward blank. At 210 the test fails and the form beeps.
				if (DataTeigi.kamokuno + 15 < 216)
				{
					DataTeigi.kamokuno += 15;
					dataokikae(DataTeigi.kamokuno);
				}
				else
				{
					Interaction.Beep();
				}
			}
			else if (shipping == 3d)
			{
				Snyusen.kamokunyusen(3, 0, 0);
				ProjectData.EndApp();
			}
		}

		private void Button16_Click(object sender, EventArgs e)
		{
			Snyusen.densikamokusettei();
			btnkakunin2.Focus();
		}
	}

}
