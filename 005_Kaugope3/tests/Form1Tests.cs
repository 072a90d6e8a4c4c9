/*
 * Checks Form1's small tools through its public controls: kroon-to-euro conversion, an exam time,
 * start-up date facts, clocks, a room code, a jumping random button, a loan payment and a
 * background colour from three scroll bars. Clicks use PerformClick, while timer ticks and scroll
 * events use Ui.Raise, and Ui.Messages collects the texts of the message boxes a click opens. Each
 * test opens and disposes its own form.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using Xunit;

namespace Kaugope3
{
    public class Form1Tests
    {
        static Form1 Open()
        {
            var form = new Form1();
            form.Show();
            return form;
        }

        [Fact]
        public void KroonsToEuros()
        {
            using (var form = Open())
            {
                // The euro box updates on every text change, with no button; 15646.6 kroons give
                // 1000.00 euros, shown with a space as the thousands separator.
                form.TextBox1.Text = (15646.6).ToString();
                Assert.Equal((1000.0).ToString("# ##0.00"), form.TextBox2.Text);
                form.TextBox1.Text = "15x";
                // Input that is not a number empties the euro box rather than keeping the old
                // result.
                Assert.Equal("", form.TextBox2.Text);
            }
        }

        [Fact]
        public void ExamTimeAndBadDate()
        {
            using (var form = Open())
            {
                DateTime paev = new DateTime(2027, 1, 20);
                form.TextBox3.Text = paev.ToShortDateString();
                form.ComboBox1.SelectedItem = "09";
                form.ComboBox2.SelectedItem = "30";
                // The message joins the date's default string form with the hour and minute chosen
                // in the two lists.
                Assert.Equal(new[] { "Eksam on: " + Conversions.ToString(paev) + " 09:30" }, Ui.Messages(form.Button1.PerformClick));

                form.TextBox3.Text = "homme";
                Assert.Equal(new[] { "Vale kuupäev" }, Ui.Messages(form.Button1.PerformClick));
            }
        }

        [Fact]
        public void StartUpFacts()
        {
            using (var form = Open())
            {
                Assert.StartsWith(Conversions.ToString(DateTime.Today), form.Label4.Text);
                // Label5 counts the days from today to a fixed date, so the value is negative once
                // that date has passed.
                Assert.Equal((new DateTime(2011, 1, 1) - DateTime.Today).Days.ToString(), form.Label5.Text);
                Assert.Equal(11, form.ComboBox1.Items.Count);
                Assert.Equal(6, form.ComboBox2.Items.Count);
                // At start-up Label9 shows the clock with seconds, and it should be within five
                // seconds of now.
                TimeSpan kell = DateTime.ParseExact(form.Label9.Text, "HH:mm:ss", null).TimeOfDay;
                Assert.InRange((DateTime.Now.TimeOfDay - kell).TotalSeconds, 0, 5);
            }
        }

        [Fact]
        public void CountdownToMidnight()
        {
            using (var form = Open())
            {
                Ui.Raise(form.Timer1, "OnTick", EventArgs.Empty);
                // Label6 holds the hours, Label8 the minutes and Label7 the seconds left, and the
                // sum should match the time to midnight within two seconds.
                int jaanud = int.Parse(form.Label6.Text) * 3600 + int.Parse(form.Label8.Text) * 60 + int.Parse(form.Label7.Text);
                Assert.InRange((DateTime.Today.AddDays(1) - DateTime.Now).TotalSeconds - jaanud, -2, 2);
            }
        }

        [Fact]
        public void FastClockMovesByTheChosenMinutes()
        {
            using (var form = Open())
            {
                form.NumericUpDown1.Value = 7;
                // After the first fast tick Label9 shows only hours and minutes, so later ticks
                // can be compared with that format.
                Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty);
                DateTime enne = DateTime.ParseExact(form.Label9.Text, "HH:mm", null);
                Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty);
                // Each Timer2 tick adds the NumericUpDown value in minutes, here 7.
                Assert.Equal(enne.AddMinutes(7).ToString("HH:mm"), form.Label9.Text);
            }
        }

        [Fact]
        public void NextLectureInTwoWeeks()
        {
            using (var form = Open())
            {
                string teade = Assert.Single(Ui.Messages(form.Button2.PerformClick));
                // The expected text has two spaces before "loeng", as the form writes it.
                Assert.StartsWith("Järgmine  loeng on: " + DateTime.Today.AddDays(14).ToShortDateString(), teade);
            }
        }

        [Fact]
        public void RoomCode()
        {
            using (var form = Open())
            {
                form.TextBox4.Text = "ICT-A121";
                // A message gives the code's length, and the parts before and after the hyphen
                // each get their own message.
                Assert.Equal(new[] { "Len=8", "Õppekorpus ICT", "Auditoorium A121" }, Ui.Messages(form.Button4.PerformClick));
                form.TextBox4.Text = "ICT";
                // Without a hyphen, only the length and a refusal are shown.
                Assert.Equal(new[] { "Len=3", "Puudub sidekriips" }, Ui.Messages(form.Button4.PerformClick));
            }
        }

        [Fact]
        public void RandomNumberJumpsAcross()
        {
            using (var form = Open())
            {
                int top = form.Button5.Top;
                form.Button5.PerformClick();
                Assert.InRange(int.Parse(form.Button5.Text), 1, 5);
                // The button shows a number from 1 to 5 and moves sideways within the client area,
                // keeping its height.
                Assert.InRange(form.Button5.Left, 0, form.ClientSize.Width - form.Button5.Width);
                Assert.Equal(top, form.Button5.Top);
            }
        }

        [Fact]
        public void LoanPayment()
        {
            using (var form = Open())
            {
                form.TextBox5.Text = "10000";
                form.TextBox6.Text = "12";
                form.TextBox7.Text = "1";
                form.Button6.PerformClick();
                // Both results match the annuity formula with TextBox6 as the yearly percent paid
                // monthly and TextBox7 as years: 12 % over 1 year is 1 % for 12 months, giving
                // 888.49.
                Assert.Equal(888.49, double.Parse(form.TextBox8.Text), 2);
                form.TextBox6.Text = (4.5).ToString();
                form.Button6.PerformClick();
                Assert.Equal(853.79, double.Parse(form.TextBox8.Text), 2);
            }
        }

        [Fact]
        public void ScrollBarsSetTheBackground()
        {
            using (var form = Open())
            {
                form.HScrollBar1.Value = 10;
                form.HScrollBar2.Value = 20;
                form.HScrollBar3.Value = 30;
                foreach (ScrollBar riba in new[] { form.HScrollBar1, form.HScrollBar2, form.HScrollBar3 })
                {
                    // The background is reset before each bar scrolls, so each bar alone must
                    // rebuild the colour from all three values.
                    form.BackColor = Color.White;
                    Ui.Raise(riba, "OnScroll", new ScrollEventArgs(ScrollEventType.ThumbTrack, riba.Value));
                    Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb(), form.BackColor.ToArgb());
                }
            }
        }
    }
}
