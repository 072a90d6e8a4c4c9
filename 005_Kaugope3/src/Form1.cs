/*
 * A form of small exercises built on Visual Basic runtime helpers: a fixed-rate amount conversion,
 * an exam date and time composed from inputs, a date 14 days ahead, a countdown to midnight, an
 * accelerated clock, splitting a code at a hyphen, a jumping random button, a monthly loan
 * payment, and the form colour mixed from three scroll bars. Form1_Load fills the time combo boxes
 * and seeds the fields that the two one-second timers then update.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;
using System.Drawing;


namespace Kaugope3
{
	public partial class Form1 : System.Windows.Forms.Form
	{
		/// <summary>
		/// Set once in Form1_Load; used only for the day count shown in Label5.
		/// </summary>
		DateTime Jaanuar1;
		/// <summary>
		/// Starts at the current time of day in Form1_Load; each Timer2 tick moves it forward.
		/// </summary>
		DateTime VirtuaalneAeg;
		
		public Form1()
		{
			Load += new EventHandler(Form1_Load);
			this.InitializeComponent();
		}
		
		void TextBox1_TextChanged(System.Object sender, EventArgs e)
		{
			
			if (! Information.IsNumeric(TextBox1.Text))
			{
				TextBox2.Text = "";
			}
			else
			{
				// Divides by 15.6466, so an input of 156.466 shows about 10.
				TextBox2.Text = Strings.Format(Conversions.ToSingle(TextBox1.Text) / 15.6466, "# ##0.00");
			}
		}
		private void Button1_Click(System.Object sender, EventArgs e)
		{
			DateTime A;
			DateTime T;
			if (! Information.IsNumeric(ComboBox1.Text) | ! Information.IsNumeric(ComboBox2.Text))
			{
				Interaction.MsgBox("Vale kellaaeg");
				return;
			}
			// Only hour and minute come from the combo boxes; seconds are always zero.
			T = DateAndTime.TimeSerial(Conversions.ToInteger(ComboBox1.Text), Conversions.ToInteger(ComboBox2.Text), 0);
			
			if (Information.IsDate(TextBox3.Text))
			{
				A = Conversions.ToDate(TextBox3.Text);
				Interaction.MsgBox("Eksam on: " + Conversions.ToString(A) + " " + Strings.Format(T, "HH:mm"));
			}
			else
			{
				Interaction.MsgBox("Vale kuupäev");
			}
		}
		private void Form1_Load(System.Object sender, EventArgs e)
		{
			Jaanuar1 = DateAndTime.DateSerial(11, 1, 1);
			VBMath.Randomize();
			Label4.Text = Conversions.ToString(DateAndTime.Now);
			
			int i;
			// Hours 08 to 18 and minutes 00, 10 … 50, all as two-digit strings.
			for (i = 8; i <= 18; i++)
			{
				ComboBox1.Items.Add(Strings.Format(i, "00"));
			}
			for (i = 0; i <= 50; i += 10)
			{
				ComboBox2.Items.Add(Strings.Format(i, "00"));
			}
			// Negative when Jaanuar1 is earlier than today.
			i = (int) DateAndTime.DateDiff(DateInterval.Day, DateAndTime.Now, Jaanuar1);
			
			Label5.Text = Conversions.ToString(i);
			Label9.Text = Conversions.ToString(DateAndTime.TimeOfDay);
			
			VirtuaalneAeg = DateAndTime.TimeOfDay;
		}
		private void Button2_Click(System.Object sender, EventArgs e)
		{
			DateTime A;
			A = DateAndTime.DateAdd(DateInterval.Day, 14, DateAndTime.Now);
			Interaction.MsgBox("Järgmine  loeng on: " + Conversions.ToString(A));
		}
		private void Timer1_Tick(System.Object sender, EventArgs e)
		{
			DateTime T;
			int Tsek;
			DateTime T0;
			T0 = DateAndTime.TimeSerial(23, 59, 59);
			
			// Seconds left until midnight: at 23:00:00 this is 3599 + 1 = 3600.
			Tsek = (int) (DateAndTime.DateDiff(DateInterval.Second, DateAndTime.TimeOfDay, T0) + 1);
			// TimeSerial carries surplus seconds into minutes and hours, so 3600 becomes 01:00:00,
			// shown as 1, 0, 0.
			T = DateAndTime.TimeSerial(0, 0, Tsek);
			
			Label6.Text = Conversions.ToString(T.Hour);
			Label8.Text = Conversions.ToString(T.Minute);
			Label7.Text = Conversions.ToString(T.Second);
		}
		private void Timer2_Tick(System.Object sender, EventArgs e)
		{
			// Adds 1 to 10 minutes per one-second tick, so a value of 5 runs the clock 300 times
			// faster.
			VirtuaalneAeg = DateAndTime.DateAdd(DateInterval.Minute, System.Convert.ToDouble(NumericUpDown1.Value), VirtuaalneAeg);
			Label9.Text = Strings.Format(VirtuaalneAeg, "HH:mm");
		}
		private void Button4_Click(System.Object sender, EventArgs e)
		{
			
		}

		private void Button4_Click_1(object sender, EventArgs e)
		{
			
				int I;
				string S;
				S = TextBox4.Text;
				Interaction.MsgBox("Len=" + Conversions.ToString(Strings.Len(S)));
				I = Strings.InStr(S, "-", CompareMethod.Binary);
				if (I == 0)
				{
					Interaction.MsgBox("Puudub sidekriips");
					return;
				}
				Interaction.MsgBox("Õppekorpus " + Strings.Mid(S, 1, I - 1));
				Interaction.MsgBox("Auditoorium " + Strings.Mid(S, I + 1));
		}

		private void Button5_Click(object sender, EventArgs e)
		{
			
				// Int(Rnd * 5) + 1 yields 1 to 5; the new Left keeps the button inside the client
				// width.
				Button5.Text = Conversions.ToString(Conversion.Int(VBMath.Rnd() * 5) + 1);
				Button5.Left = (int) Math.Round(VBMath.Rnd() * (this.ClientSize.Width - Button5.Width));
		}


		void TextBox8_TextChanged(object sender, EventArgs e)
		{
			
		}

		private void Button6_Click(object sender, EventArgs e)
		{
			
				int S, N;
				double I;
				if (! Information.IsNumeric(TextBox5.Text) | ! Information.IsNumeric(TextBox6.Text) | ! Information.IsNumeric(TextBox7.Text))
				{
					Interaction.MsgBox("Vale arv");
					return;
				}
				S = Conversions.ToInteger(TextBox5.Text);
				I = Conversions.ToDouble(TextBox6.Text);
				N = Conversions.ToInteger(TextBox7.Text);
				
				// Monthly rate and month count; Pmt is negative for a positive loan, hence the
				// minus sign. With 12000, 0 % and 1 year the result is 1000.
				TextBox8.Text = Conversions.ToString(- Financial.Pmt(I / 100.0 / 12, N * 12, S, 0, DueDate.EndOfPeriod));
		}

		/// <summary>
		/// Every scroll handler reads all three bars; Maximum 255 keeps each channel within the
		/// range FromArgb accepts.
		/// </summary>
		private void HScrollBar1_Scroll(object sender, ScrollEventArgs e)
		{
			this.BackColor = Color.FromArgb(HScrollBar1.Value, HScrollBar2.Value, HScrollBar3.Value);
		}

		private void HScrollBar2_Scroll(object sender, ScrollEventArgs e)
		{
			this.BackColor = Color.FromArgb(HScrollBar1.Value, HScrollBar2.Value, HScrollBar3.Value);
		}

		private void HScrollBar3_Scroll(object sender, ScrollEventArgs e)
		{
			this.BackColor = Color.FromArgb(HScrollBar1.Value, HScrollBar2.Value, HScrollBar3.Value);
		}








	}

}
