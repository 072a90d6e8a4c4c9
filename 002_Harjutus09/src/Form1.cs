/*
 * Handles four tasks on one form: age and days to the next birthday, splitting an e-mail address,
 * an annual interest rate for an instalment plan, and a sunset simulation. The sunset part is
 * ordered: Form1_Load seeds the clock and the RGB fields, typing a time into TextBox7 starts
 * Timer1, Timer1 advances the clock a minute per tick, and reaching the entered time starts
 * Timer2, which darkens the background.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace Harjutus09
{
    public partial class Form1 : System.Windows.Forms.Form
    {
        /// <summary>
        /// Simulated clock, set in Form1_Load and advanced by Timer1_Tick.
        /// </summary>
        DateTime Aeg;
        DateTime Loojang;
        /// <summary>
        /// Current background channels, seeded from BackColor in Form1_Load and lowered by
        /// Timer2_Tick.
        /// </summary>
        int R, G, B;

        private void Button1_Click(object sender, EventArgs e)
        {
            DateTime Uussynd;
            int Jargvanus, Paevi;
            DateTime Synd;
            bool Tulemas = false;

            if (Information.IsDate(TextBox1.Text))
                Synd = Conversions.ToDate(TextBox1.Text);
            else
            {
                Interaction.MsgBox("Vale kuupäev");
                return;
            }

            // DateDiff by year counts calendar years, so one is taken off below while this year's
            // birthday is still ahead.
            Jargvanus = (int)DateAndTime.DateDiff(DateInterval.Year, Synd, DateAndTime.Now);
            // Since & binds tighter than |, this reads "later month, or same month and later day".
            // For a birth month 5 and current month 3, Tulemas is true.
            if (Synd.Month > DateAndTime.Now.Month | Synd.Month == DateAndTime.Now.Month & Synd.Day > DateAndTime.Now.Day)
                Tulemas = true;
            if (Tulemas)
                Jargvanus = Jargvanus - 1;
            Label3.Text = Jargvanus.ToString();

            Uussynd = DateAndTime.DateSerial(DateAndTime.Now.Year, Synd.Month, Synd.Day);
            // If the birthday has passed or is today, the next one is next year.
            if (!Tulemas)
                Uussynd = DateAndTime.DateAdd(DateInterval.Year, 1, Uussynd);
            Paevi = (int)(DateAndTime.DateDiff(DateInterval.Day, DateAndTime.Now, Uussynd) + 1);
            Label4.Text = "Järgmine sünnipäev (" + Conversions.ToString(Uussynd) + ") on " + Conversions.ToString(Paevi) + " päeva pärast";
        }

        private void Button2_Click(object sender, EventArgs e)
        {
            string Email = TextBox2.Text;
            int Att;
            if (Strings.InStr(Email, "@") == 0)
                Interaction.MsgBox("Puudub @-märk");
            else
            {
                Att = Strings.InStr(Email, "@");
                Label6.Text = Strings.Left(Email, (Att - 1));
                Label8.Text = Strings.Right(Email, (Strings.Len(Email) - Att));
                if (Strings.InStrRev(Email, ".") == (Strings.Len(Email) - 2))
                    Label10.Text = Strings.Right(Email, 2);
                else
                    Label10.Text = "";
            }
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            float Intress;
            if (!Versioned.IsNumeric(TextBox3.Text) | !Versioned.IsNumeric(TextBox4.Text) | !Versioned.IsNumeric(TextBox6.Text))
            {
                Interaction.MsgBox("Vale arv");
                return;
            }
            float Hind = Conversions.ToSingle(TextBox3.Text);
            float Kasiraha = Conversions.ToSingle(TextBox4.Text);
            int Kuuekordi = 0;
            // A non-numeric payment count leaves Kuuekordi at 0, and Rate needs at least one payment.
            if (Versioned.IsNumeric(TextBox5.Text)) Kuuekordi = Conversions.ToInteger(TextBox5.Text);
            float Kuumakse = Conversions.ToSingle(TextBox6.Text);
            if (Kuuekordi < 1)
            {
                Interaction.MsgBox("Vale arv");
                return;
            }
            // The payment is negated as an outflow against the financed amount (price minus down
            // payment), which gives a rate per month.
            Intress = (float)Financial.Rate(Kuuekordi, -Kuumakse, Hind - Kasiraha, 0);
            // The monthly rate is scaled by 12 months and shown as a percentage.
            Label16.Text = Strings.Format(Intress * 12 * 100, "0.00");
        }
        private void Form1_Load(object sender, EventArgs e)
        {
            // Seconds are dropped so that one-minute steps land exactly on an HH:mm sunset time.
            Aeg = DateAndTime.TimeSerial(DateAndTime.TimeOfDay.Hour, DateAndTime.TimeOfDay.Minute, 0);
            Label19.Text = Strings.Format(Aeg, "HH:mm");

            R = BackColor.R; 
            Label20.Text = Conversions.ToString(R);
            G = BackColor.G;
            Label21.Text = Conversions.ToString(G);
            B = BackColor.B;
            Label22.Text = Conversions.ToString(B);
        }

        private void Timer1_Tick(object sender, EventArgs e)
        {
            Aeg = DateAndTime.DateAdd(DateInterval.Minute, 1, Aeg);
            Label19.Text = Strings.Format(Aeg, "HH:mm");
            // Only the time of day counts: past midnight the clock's date moves on.
            if (TimeSpan.Compare(Aeg.TimeOfDay, Loojang.TimeOfDay) == 0)
                Timer2.Start();
        }

        private void TextBox7_TextChanged(object sender, EventArgs e)
        {
            // Five characters that make a time match an "HH:mm" entry. The box is then disabled so
            // the sunset time stays fixed while the clock runs.
            if (Strings.Len(TextBox7.Text) == 5 & Information.IsDate(TextBox7.Text))
            {
                TextBox7.Enabled = false;
                Loojang = Conversions.ToDate(TextBox7.Text);
                Timer1.Start();
            }
        }

        private void Timer2_Tick(object sender, EventArgs e)
        {
            // Each channel falls by one per 20 ms tick and stops at 0.
            if (R > 0)
                R = R - 1;
            if (G > 0)
                G = G - 1;
            // The timer stops only on a tick where B is already 0.
            if (B > 0)
                B = B - 1;
            else
                Timer2.Stop();

            BackColor = Color.FromArgb(R, G, B);
            Label20.Text = Conversions.ToString(R);
            Label21.Text = Conversions.ToString(G);
            Label22.Text = Conversions.ToString(B);
        }
    }
}
