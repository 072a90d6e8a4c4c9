/*
 * Drives Form1 as a user would, through its public controls, and checks four tasks: age and next
 * birthday from a birth date, splitting an e-mail address, the yearly interest of an instalment
 * plan, and a sunset clock that darkens the sky colour. Button clicks go through PerformClick, and
 * timer ticks go through Ui.Raise, so no test waits on real time. Ui.Messages runs a click and
 * returns the texts of the message boxes it opened, which is how refused input is checked. Each
 * test opens its own form and disposes it at the end.
 */
using System;
using System.Drawing;
using Microsoft.VisualBasic.CompilerServices;
using Xunit;

namespace Harjutus09
{
    public class Form1Tests
    {
        /// <summary>
        /// Show raises the form's Load event, so start-up values such as the sunset clock's time
        /// are set before a test reads them.
        /// </summary>
        static Form1 Open()
        {
            var form = new Form1();
            form.Show();
            return form;
        }

        [Fact]
        public void AgeAndNextBirthdayBeforeThisYearsBirthday()
        {
            using (var form = Open())
            {
                // A birth date of tomorrow, thirty years back, means this year's birthday has not
                // come yet, so the age is 29 and the next birthday is 1 day away.
                DateTime synd = DateTime.Today.AddDays(1).AddYears(-30);
                form.TextBox1.Text = synd.ToShortDateString();
                form.Button1.PerformClick();
                Assert.Equal("29", form.Label3.Text);
                Assert.Equal("Järgmine sünnipäev (" + Conversions.ToString(DateTime.Today.AddDays(1)) + ") on 1 päeva pärast", form.Label4.Text);
            }
        }

        [Fact]
        public void AgeAndNextBirthdayAfterThisYearsBirthday()
        {
            using (var form = Open())
            {
                DateTime synd = DateTime.Today.AddDays(-1).AddYears(-30);
                // Yesterday was the birthday, so the next one is yesterday a year on, and the
                // expected day count is taken from the calendar (365 or 366).
                DateTime next = DateTime.Today.AddDays(-1).AddYears(1);
                form.TextBox1.Text = synd.ToShortDateString();
                form.Button1.PerformClick();
                Assert.Equal("30", form.Label3.Text);
                Assert.Equal("Järgmine sünnipäev (" + Conversions.ToString(next) + ") on " + (next - DateTime.Today).Days + " päeva pärast", form.Label4.Text);
            }
        }

        [Fact]
        public void BirthDateThatIsNoDateIsRefused()
        {
            using (var form = Open())
            {
                form.TextBox1.Text = "31.31.31x";
                Assert.Equal(new[] { "Vale kuupäev" }, Ui.Messages(form.Button1.PerformClick));
                // An empty age label shows that a refused date writes no result.
                Assert.Equal("", form.Label3.Text);
            }
        }

        [Fact]
        public void EmailPartsWithCountryCode()
        {
            using (var form = Open())
            {
                form.TextBox2.Text = "mari.maasikas@kool.ee";
                form.Button2.PerformClick();
                Assert.Equal("mari.maasikas", form.Label6.Text);
                Assert.Equal("kool.ee", form.Label8.Text);
                // Label6 gets the part before @, Label8 the domain and Label10 its last part.
                Assert.Equal("ee", form.Label10.Text);
            }
        }

        [Fact]
        public void EmailWithoutCountryCodeOrAt()
        {
            using (var form = Open())
            {
                form.TextBox2.Text = "mari@kool.ee";
                // The first click fills Label10 with "ee", so the empty Label10 checked below
                // shows that a .com address clears the earlier value.
                form.Button2.PerformClick();
                form.TextBox2.Text = "mari@post.com";
                form.Button2.PerformClick();
                Assert.Equal("post.com", form.Label8.Text);
                Assert.Equal("", form.Label10.Text);

                form.TextBox2.Text = "mari.kool.ee";
                Assert.Equal(new[] { "Puudub @-märk" }, Ui.Messages(form.Button2.PerformClick));
            }
        }

        [Fact]
        public void YearlyInterest()
        {
            using (var form = Open())
            {
                // 1000 paid back in 12 monthly payments of 88.85 is 1 % a month.
                form.TextBox3.Text = "1500";
                form.TextBox4.Text = "500";
                form.TextBox5.Text = "12";
                form.TextBox6.Text = (88.85).ToString();
                form.Button3.PerformClick();
                // The monthly rate of 1 % times 12 gives 12.00, formatted with the current
                // culture's decimal separator, as the form's text is.
                Assert.Equal((12.00).ToString("0.00"), form.Label16.Text);
            }
        }

        [Fact]
        public void YearlyInterestWantsNumbersAndAPayment()
        {
            using (var form = Open())
            {
                form.TextBox3.Text = "1500";
                form.TextBox4.Text = "500";
                form.TextBox6.Text = "100";
                // An empty month count and, below, an empty down payment are each refused with one
                // message, and Label16 stays empty.
                form.TextBox5.Text = "";
                Assert.Equal(new[] { "Vale arv" }, Ui.Messages(form.Button3.PerformClick));
                form.TextBox5.Text = "12";
                form.TextBox4.Text = "";
                Assert.Equal(new[] { "Vale arv" }, Ui.Messages(form.Button3.PerformClick));
                Assert.Equal("", form.Label16.Text);
            }
        }

        [Fact]
        public void SunsetDarkensTheSkyToBlack()
        {
            string start = DateTime.Now.ToString("HH:mm");
            using (var form = Open())
            {
                // The clock label starts at the current time; both minutes are accepted in case
                // the minute turns while the form opens.
                Assert.Contains(form.Label19.Text, new[] { start, DateTime.Now.ToString("HH:mm") });
                // Labels 20 to 22 hold the red, green and blue parts of the starting sky colour.
                Assert.Equal(new[] { "135", "206", "235" }, new[] { form.Label20.Text, form.Label21.Text, form.Label22.Text });

                // The sunset is set two clock minutes ahead, and a valid time locks the box and
                // starts Timer1.
                DateTime loojang = DateTime.ParseExact(form.Label19.Text, "HH:mm", null).AddMinutes(2);
                form.TextBox7.Text = loojang.ToString("HH:mm");
                Assert.False(form.TextBox7.Enabled);
                Assert.True(form.Timer1.Enabled);

                // Each Timer1 tick moves the clock on one minute, so one tick is not yet sunset
                // and Timer2 stays off.
                Ui.Raise(form.Timer1, "OnTick", EventArgs.Empty);
                Assert.False(form.Timer2.Enabled);
                Ui.Raise(form.Timer1, "OnTick", EventArgs.Empty);
                Assert.Equal(loojang.ToString("HH:mm"), form.Label19.Text);
                // The second tick reaches the sunset minute, and Timer2 starts darkening.
                Assert.True(form.Timer2.Enabled);

                Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty);
                // One Timer2 tick lowers each colour part by 1, from 135, 206 and 235 to 134, 205
                // and 234.
                Assert.Equal(Color.FromArgb(134, 205, 234).ToArgb(), form.BackColor.ToArgb());
                // Blue, the largest part, needs 235 ticks to reach 0, so 300 is enough; the loop
                // stops as soon as Timer2 turns itself off.
                for (int i = 0; i < 300 && form.Timer2.Enabled; i++)
                    Ui.Raise(form.Timer2, "OnTick", EventArgs.Empty);
                Assert.False(form.Timer2.Enabled);
                Assert.Equal(Color.Black.ToArgb(), form.BackColor.ToArgb());
                Assert.Equal(new[] { "0", "0", "0" }, new[] { form.Label20.Text, form.Label21.Text, form.Label22.Text });
            }
        }

        [Fact]
        public void SunsetBeforeTheStartTimeComesAfterMidnight()
        {
            using (var form = Open())
            {
                // A sunset one minute before the start time can only be reached by going past
                // midnight.
                DateTime loojang = DateTime.ParseExact(form.Label19.Text, "HH:mm", null).AddMinutes(-1);
                form.TextBox7.Text = loojang.ToString("HH:mm");
                // A day has 1440 minutes, so after 1438 one-minute ticks the clock is still one
                // minute short of the sunset.
                for (int i = 0; i < 1438; i++)
                    Ui.Raise(form.Timer1, "OnTick", EventArgs.Empty);
                Assert.False(form.Timer2.Enabled);
                // The 1439th tick reaches the sunset, which shows that the clock wraps from 23:59
                // to 00:00.
                Ui.Raise(form.Timer1, "OnTick", EventArgs.Empty);
                Assert.Equal(loojang.ToString("HH:mm"), form.Label19.Text);
                Assert.True(form.Timer2.Enabled);
            }
        }

        [Fact]
        public void SunsetThatIsNoTimeLeavesTheBoxOpen()
        {
            using (var form = Open())
            {
                form.TextBox7.Text = "ab:cd";
                // Text that is not a time leaves the box editable and Timer1 off, while a valid
                // time then locks the box and starts it.
                Assert.True(form.TextBox7.Enabled);
                Assert.False(form.Timer1.Enabled);
                form.TextBox7.Text = "21:30";
                Assert.False(form.TextBox7.Enabled);
                Assert.True(form.Timer1.Enabled);
            }
        }
    }
}
