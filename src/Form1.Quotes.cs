/*
 * Polls a stock quote site in a loop. For each watched code it scrapes the current price and the
 * site's clock from the page HTML, then colours the code's cell and beeps when the price moves
 * past a set threshold from a base price. readstock walks codes 1 to 100 on each pass and reads
 * the site time only from the first page fetched, so every code in a pass shares one minute value.
 * A change in that minute is what advances each code's base price, either as a rolling window
 * (bartype true) or as a reset on minutes divisible by bars[i]. readtime only keeps the clock
 * label current; both loops pump messages with DoEvents, share the stream, yhtml and sitetime
 * fields, and end in errorprocess on a failure that is not retried.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace marketwatcheryahoo
{
	public partial class Form1 : System.Windows.Forms.Form
	{
		private string[] codes;
		/// <summary>
		/// Per-code window size: with bartype true, preprices[i, 0..bars[i]] holds bars[i]+1 minute
		/// prices; with bartype false, the base is reset on minutes that are multiples of bars[i].
		/// </summary>
		private byte[] bars;
		/// <summary>
		/// Per-code threshold, in percent or in raw price units depending on peroryen; a change at
		/// or beyond it in either direction turns the cell red or blue.
		/// </summary>
		private int[] percents;
		private bool[] stopflag;
		/// <summary>
		/// Base prices per code; column 0 is the base the change is measured against, and zero
		/// means not yet set.
		/// </summary>
		private decimal[,] preprices;
		private decimal[] prices;
		private bool alarm;
		private System.Text.Encoding yahooencoder;
		private System.DateTime sitetime;
		private string sitetimestring;
		private string minute;
		/// <summary>
		/// Site minute seen at the last reading of each code; the base advances only when the
		/// current minute differs from it and it is not empty, so a code's first reading never
		/// advances it.
		/// </summary>
		private string[] prevminute;
		/// <summary>
		/// True once a code's rolling window has been filled.
		/// </summary>
		private bool[] startflags;
		private decimal digitcheck;
		/// <summary>
		/// Rounding mode of the percent change: 0 rounds half away from zero, 1 rounds up away from
		/// zero, 2 cuts toward zero.
		/// </summary>
		private byte round;
		private decimal percentages;
		private bool startflag;
		private bool peroryen;
		private bool sound;
		/// <summary>
		/// Keeps the alert sound to once per base period; cleared whenever the base price moves.
		/// </summary>
		private bool[] soundflag;
		private System.Diagnostics.FileVersionInfo ver;
		private string stockprice;
		private bool errorflag;
		private int timehead;
		private int timetail;
		private int head;
		private int tail;
		private string yhtml;
		private string stockurl;
		private System.Net.WebClient WebClt;
		private System.IO.Stream stream;
		private bool timecatch;
		private bool bartype;
		private bool startwb;
		private System.DateTime logupdated;
		private bool closeflag;
		private byte index;
		private string companyurl;
		private bool codecheckflag;
		private bool codecheckflag2;
		private bool codeexistflag;
		private bool peroryencheckflag;
		private System.Net.HttpWebRequest codecheckrequest;
		private System.Net.WebResponse codecheckresponse;
		private System.IO.Stream codecheckresponsestream;
		private System.IO.StreamReader codecheckresponsestreamreader;
		private string codecheckhtml;
		private int headpos;
		private int tailpos;
		// Left from another version: set in the constructor and read nowhere in this one.
		private string URL;
		private System.Data.DataSet urlwordsds;
		private System.Windows.Forms.WebBrowser wb;
		private System.Random RandomTimer;
		private System.Diagnostics.Stopwatch sw;
		private FileTransfer1.FileTransfer urlwords;
		private FileTransfer1.FileTransfer updatelog;
		private FileTransfer1.FileTransfer updateclick;

		private void readstock()
		{
			try
			{
				//キャッチ
				while(startflag)
				{
					// Only the first code fetched in each pass reads the site clock, so every code
					// in the pass is judged against the same minute.
					timecatch = false;
					// Codes are indexed from 1 to 100 and slot 0 is never visited, so the per-code
					// arrays need at least 101 entries; a byte counter is enough because the
					// do-while stops after 100.
					byte i = 1;
					do
					{
						// Empty codes and codes whose stopflag is set are skipped, but the message
						// pump below still runs for them.
						if((codes[i] ?? "") != "" && stopflag[i] == false)
						{
							//取得
								stockurl = "http://stocks.finance.yahoo.co.jp/stocks/detail/?code=" + codes[i] + ".T";
								stream = WebClt.OpenRead(stockurl);
								var strmReader = new System.IO.StreamReader(stream, yahooencoder);
								yhtml = strmReader.ReadToEnd();
								strmReader.Close();
								stream.Close();
								// The price is the text between the 12-character marker and the
								// next tag.
								head = yhtml.IndexOf("stoksPrice\">") + 12;
								tail = yhtml.IndexOf("<", head);
								stockprice = yhtml.Substring(head, tail - head).Trim();

								if(timecatch == false)
								{
									timecatch = true;
									// 17 is the length of the date marker, so timehead lands on
									// the first character of the date text, which runs up to the
									// next tag.
									timehead = yhtml.IndexOf("<p>現在の日時：<strong>") + 17;
									timetail = yhtml.IndexOf("<", timehead);
									sitetimestring = yhtml.Substring(timehead, timetail - timehead);
									sitetime = System.DateTime.Parse(sitetimestring);
									timelbl.Text = sitetimestring;
									minute = Conversions.ToString(sitetime.Minute);
									status.Text = "株価を取得しています。";
								}

							// Commas are stripped before Val, so "1,234" becomes 1234; text that
							// is not numeric gives 0, which the later > 0 checks keep from being
							// coloured.
							prices[i] = new decimal(Conversion.Val(stockprice.Replace(",", "")));
							price(i).Text = Conversions.ToString(prices[i]);
							price(i).Refresh();
							//判定
							if(bartype == true)
							{
								// Rolling mode: each new site minute moves the window once.
								if((prevminute[i] ?? "") != "" && minute != prevminute[i])
								{
									// Full window: the oldest slot is dropped by shifting left,
									// the new price goes in the last slot, and the new oldest
									// price is shown as the base. With bars[i] = 3 and minute
									// prices 100, 101, 102, 103, the next minute at 104 leaves
									// 101, 102, 103, 104 and a base of 101.
									if(startflags[i] == true)
									{
										if(bars[i] > 0)
										{
											for(byte j = 0; j < bars[i]; j++)
												preprices[i, j] = preprices[i, j + 1];
										}
										preprices[i, bars[i]] = prices[i];
										preprice(i).Text = Conversions.ToString(preprices[i, 0]);
										preprice(i).Refresh();
										soundflag[i] = false;
									}
									else if(startflags[i] == false)
									{
										// Filling phase: the price goes into the first zero slot,
										// one slot per minute; when that slot is the last one the
										// window counts as full and the base is shown. A price of
										// 0 leaves its slot zero, so that slot is filled again the
										// next minute.
										for(byte j = 0; j <= bars[i]; j++)
										{
											if(preprices[i, j] == 0)
											{
												preprices[i, j] = prices[i];
												if(j == bars[i])
												{
													preprice(i).Text = Conversions.ToString(preprices[i, 0]);
													preprice(i).Refresh();
													startflags[i] = true;
													soundflag[i] = false;
												}
												break;
											}
										}
									}
								}
								// Percent change against the oldest price in the window; the
								// preprices[i, 0] != 0 test keeps the division from failing.
								if(startflags[i] == true && peroryen == true && preprices[i, 0] != 0)
								{
									// Worked cases for changes of 2.5 and -2.5: round 0 gives 3
									// and -3; round 1 also gives 3 and -3, and turns 2.1 into 3;
									// round 2 gives 2 and -2, because Floor on non-negative values
									// and Truncate on negative ones both cut toward zero.
									if(round == 0) percentages = decimal.Round(((prices[i] - preprices[i, 0]) / preprices[i, 0] * 100), MidpointRounding.AwayFromZero);
									else if(round == 1)
									{
										percentages = (prices[i] - preprices[i, 0]) / preprices[i, 0] * 100;
										if(percentages >= 0)
											percentages = decimal.Ceiling(percentages);
										else if(percentages < 0)
											percentages = decimal.Floor(percentages);
									}
									else if(round == 2)
									{
										percentages = (prices[i] - preprices[i, 0]) / preprices[i, 0] * 100;
										if(percentages >= 0)
											percentages = decimal.Floor(percentages);
										else if(percentages < 0)
											percentages = decimal.Truncate(percentages);
									}
									percent(i).Text = Conversions.ToString(percentages);
									// Colours are set only when both prices are positive;
									// otherwise the previous colour stays.
									if(prices[i] > 0 && preprices[i, 0] > 0)
									{
										// With percents[i] = 5, a change of 5 or more is red and
										// -5 or less is blue. With alarm on, 4 up to just below 5
										// is light pink and -4 down to just above -5 is light sky
										// blue; anything else is white. The near bands need
										// percents[i] > 1.
										if(percentages >= percents[i])
										{
											percent(i).BackColor = System.Drawing.Color.Red;
											// The two beeps, half a second apart, sound only on
											// the first crossing since the base last moved; the
											// Sleep holds up this loop and the message pump for
											// that time.
											if(sound == true && soundflag[i] == false)
											{
												soundflag[i] = true;
												System.Media.SystemSounds.Exclamation.Play();
												System.Threading.Thread.Sleep(500);
												System.Media.SystemSounds.Exclamation.Play();
											}
										}
										else if(percentages <= (0 - percents[i]))
										{
											percent(i).BackColor = System.Drawing.Color.Blue;
											if(sound == true && soundflag[i] == false)
											{
												soundflag[i] = true;
												System.Media.SystemSounds.Exclamation.Play();
												System.Threading.Thread.Sleep(500);
												System.Media.SystemSounds.Exclamation.Play();
											}
										}
										else if(alarm == true && percents[i] > 1 && percentages >= (percents[i] - 1) && percentages < percents[i])
											percent(i).BackColor = System.Drawing.Color.LightPink;
										else if(alarm == true && percents[i] > 1 && percentages <= (0 - percents[i] + 1) && percentages > (0 - percents[i]))
											percent(i).BackColor = System.Drawing.Color.LightSkyBlue;
										else
											percent(i).BackColor = System.Drawing.Color.White;
									}
									percent(i).Refresh();
								}
								else if(startflags[i] == true && peroryen == false)
								{
									// Raw difference mode: the threshold is compared with the
									// price difference itself, and there are no near-threshold
									// bands.
									percentages = prices[i] - preprices[i, 0];
									percent(i).Text = Conversions.ToString(percentages);
									if(prices[i] > 0 && preprices[i, 0] > 0)
									{
										if(percentages >= percents[i])
										{
											percent(i).BackColor = System.Drawing.Color.Red;
											if(sound == true && soundflag[i] == false)
											{
												soundflag[i] = true;
												System.Media.SystemSounds.Exclamation.Play();
												System.Threading.Thread.Sleep(500);
												System.Media.SystemSounds.Exclamation.Play();
											}
										}
										else if(percentages <= (0 - percents[i]))
										{
											percent(i).BackColor = System.Drawing.Color.Blue;
											if(sound == true && soundflag[i] == false)
											{
												soundflag[i] = true;
												System.Media.SystemSounds.Exclamation.Play();
												System.Threading.Thread.Sleep(500);
												System.Media.SystemSounds.Exclamation.Play();
											}
										}
										else
											percent(i).BackColor = System.Drawing.Color.White;
									}
									percent(i).Refresh();
								}
							} //分ごとに確認
							else if(bartype == false)
							{
								// Reset mode: the base is replaced when the site minute is a
								// multiple of bars[i]. With bars[i] = 5, minute 15 gives 3.0 and
								// resets the base, while minute 17 gives 3.4 and does not.
								digitcheck = new decimal(Conversions.ToDouble(minute) / bars[i]);
								if((prevminute[i] ?? "") != "" && minute != prevminute[i] && (digitcheck - Math.Floor(digitcheck)) == 0)
								{
									preprices[i, 0] = prices[i];
									preprice(i).Text = Conversions.ToString(prices[i]);
									preprice(i).Refresh();
									soundflag[i] = false;
								}
								// Same rounding and colour rules as the rolling mode, measured
								// against the last reset price, which is used as soon as it is set
								// with no wait for a full window.
								if(preprices[i, 0] != 0 && peroryen == true)
								{
									if(round == 0) percentages = decimal.Round(((prices[i] - preprices[i, 0]) / preprices[i, 0] * 100), MidpointRounding.AwayFromZero);
									else if(round == 1)
									{
										percentages = (prices[i] - preprices[i, 0]) / preprices[i, 0] * 100;
										if(percentages >= 0)
											percentages = decimal.Ceiling(percentages);
										else if(percentages < 0)
											percentages = decimal.Floor(percentages);
									}
									else if(round == 2)
									{
										percentages = (prices[i] - preprices[i, 0]) / preprices[i, 0] * 100;
										if(percentages >= 0)
											percentages = decimal.Floor(percentages);
										else if(percentages < 0)
											percentages = decimal.Truncate(percentages);
									}
									percent(i).Text = Conversions.ToString(percentages);
									if(prices[i] > 0 && preprices[i, 0] > 0)
									{
										if(percentages >= percents[i])
										{
											percent(i).BackColor = System.Drawing.Color.Red;
											if(sound == true && soundflag[i] == false)
											{
												soundflag[i] = true;
												System.Media.SystemSounds.Exclamation.Play();
												System.Threading.Thread.Sleep(500);
												System.Media.SystemSounds.Exclamation.Play();
											}
										}
										else if(percentages <= (0 - percents[i]))
										{
											percent(i).BackColor = System.Drawing.Color.Blue;
											if(sound == true && soundflag[i] == false)
											{
												soundflag[i] = true;
												System.Media.SystemSounds.Exclamation.Play();
												System.Threading.Thread.Sleep(500);
												System.Media.SystemSounds.Exclamation.Play();
											}
										}
										else if(alarm == true && percents[i] > 1 && percentages >= (percents[i] - 1) && percentages < percents[i])
											percent(i).BackColor = System.Drawing.Color.LightPink;
										else if(alarm == true && percents[i] > 1 && percentages <= (0 - percents[i] + 1) && percentages > (0 - percents[i]))
											percent(i).BackColor = System.Drawing.Color.LightSkyBlue;
										else
											percent(i).BackColor = System.Drawing.Color.White;
									}
									percent(i).Refresh();
								}
								else if(preprices[i, 0] != 0 && peroryen == false)
								{
									percentages = prices[i] - preprices[i, 0];
									percent(i).Text = Conversions.ToString(percentages);
									if(prices[i] > 0 && preprices[i, 0] > 0)
									{
										if(percentages >= percents[i])
										{
											percent(i).BackColor = System.Drawing.Color.Red;
											if(sound == true && soundflag[i] == false)
											{
												soundflag[i] = true;
												System.Media.SystemSounds.Exclamation.Play();
												System.Threading.Thread.Sleep(500);
												System.Media.SystemSounds.Exclamation.Play();
											}
										}
										else if(percentages <= (0 - percents[i]))
										{
											percent(i).BackColor = System.Drawing.Color.Blue;
											if(sound == true && soundflag[i] == false)
											{
												soundflag[i] = true;
												System.Media.SystemSounds.Exclamation.Play();
												System.Threading.Thread.Sleep(500);
												System.Media.SystemSounds.Exclamation.Play();
											}
										}
										else
											percent(i).BackColor = System.Drawing.Color.White;
									}
									percent(i).Refresh();
								}
							}
							// Stored even when the base did not move, so one minute change
							// advances each code's base only once.
							prevminute[i] = minute;
						}
						// Pumps messages after each code so button clicks, including one that
						// clears startflag, are handled mid-pass.
						System.Windows.Forms.Application.DoEvents();
						i = (byte)(i + 1);
					} while(i <= 100);
					System.Windows.Forms.Application.DoEvents();
					// Checked once per pass, so clearing startflag ends the loop only after the
					// current pass completes.
					if(startflag == false)
						break;
				}
			}
			catch(Exception e)
			{
				// Loads the VB Err object from the exception so the branches below can test
				// Err().Number.
				ProjectData.SetProjectError(e);
				// Closes a stream left open by the failed read.
				if(stream != null)
					stream.Close();
				// A failure at minute 0 of the site's clock is retried once by restarting the whole
				// loop. Clearing sitetime sends a failure before the next reading of the clock to the
				// message below.
				if(sitetime.Minute == 0 && sitetime != default(System.DateTime))
				{
					sitetime = default(System.DateTime);
					readstock();
					ProjectData.ClearProjectError();
					return;
				}
				else if(Information.Err().Number != 0 && Information.Err().Number != 5 && Information.Err().Number != 57)
					System.Windows.Forms.MessageBox.Show("株価読込中にエラーが発生しました。" + "\r\n\r\n" + "ネットワークが不安定か、Yahooファイナンスのデータ提供が停止している事が考えられます。" + "\r\n\r\n" + "しばらく経ってから再開して下さい。" + "\r\n\r\n" + "もし以上の理由でない場合は、お手数ですが以下5つの情報を「http://www.support.example/Inquiry.aspx」までお報せ下さい。" + "\r\n\r\n" + "1. お使いのOSとエディション" + "\r\n" + "2. 当ソフトのバージョン: " + ver.FileVersion.ToString() + "\r\n" + "3. エラーが発生した日時: " + sitetimestring + "\r\n" + "4. エラーメッセージ番号: " + Conversions.ToString(Information.Err().Number) + "\r\n" + "5. エラー内容: " + Information.Err().Description, "エラー");
				else if(Information.Err().Number == 5)
					System.Windows.Forms.MessageBox.Show("株価読込中にエラーが発生しました。" + "\r\n\r\n" + "ネットワークが不安定か、Yahooファイナンスのデータ提供が停止している事が考えられます。" + "\r\n\r\n" + "しばらく経ってから再開して下さい。", "エラー");
				// Every failure that is not retried ends here: error numbers 0 and 57 show no
				// message, 5 shows the short one, and any other number shows the long one with
				// version, site time, number and description.
				errorprocess();
				ProjectData.ClearProjectError();
				return;
			}
		}

		private void readtime()
		{
			//時刻
			try
			{
				// Polls the top page for the site clock until closeflag is set, updating the time
				// label and minute; the only delay between polls is the network fetch itself.
				while(closeflag == false)
				{
					stockurl = "http://stocks.finance.yahoo.co.jp/";
					stream = WebClt.OpenRead(stockurl);
					var strmReader = new System.IO.StreamReader(stream, yahooencoder);
					yhtml = strmReader.ReadToEnd();
					strmReader.Close();
					stream.Close();
					timehead = yhtml.IndexOf("<p>現在の日時：<strong>") + 17;
					timetail = yhtml.IndexOf("<", timehead);
					sitetimestring = yhtml.Substring(timehead, timetail - timehead);
					sitetime = System.DateTime.Parse(sitetimestring);
					timelbl.Text = sitetimestring;
					minute = Conversions.ToString(sitetime.Minute);
					status.Text = "株価取得を停止しました。";
					System.Windows.Forms.Application.DoEvents();
				}
			}
			catch(Exception e)
			{
				ProjectData.SetProjectError(e);
				if(stream != null)
					stream.Close();
				// Same one-time retry at minute 0 and the same error-number rules as readstock,
				// with messages that leave out their first line.
				if(sitetime.Minute == 0 && sitetime != default(System.DateTime))
				{
					sitetime = default(System.DateTime);
					readtime();
					ProjectData.ClearProjectError();
					return;
				}
				else if(Information.Err().Number != 0 && Information.Err().Number != 5 && Information.Err().Number != 57)
					System.Windows.Forms.MessageBox.Show("ネットワークが不安定か、Yahooファイナンスのデータ提供が停止している事が考えられます。" + "\r\n\r\n" + "しばらく経ってから再開して下さい。" + "\r\n\r\n" + "もし以上の理由でない場合は、お手数ですが以下5つの情報を「http://www.support.example/Inquiry.aspx」までお報せ下さい。" + "\r\n\r\n" + "1. お使いのOSとエディション" + "\r\n" + "2. 当ソフトのバージョン: " + ver.FileVersion.ToString() + "\r\n" + "3. エラーが発生した日時: " + sitetimestring + "\r\n" + "4. エラーメッセージ番号: " + Conversions.ToString(Information.Err().Number) + "\r\n" + "5. エラー内容: " + Information.Err().Description, "エラー");
				else if(Information.Err().Number == 5)
					System.Windows.Forms.MessageBox.Show("ネットワークが不安定か、Yahooファイナンスのデータ提供が停止している事が考えられます。" + "\r\n\r\n" + "しばらく経ってから再開して下さい。", "エラー");
				errorprocess();
				ProjectData.ClearProjectError();
				return;
			}
		}

		/// <summary>
		/// Repaints the whole form synchronously instead of waiting for the next paint message.
		/// </summary>
		private void statusrefresh(object sender, System.EventArgs e)
		{
			this.Refresh();
		}

		private void timelblrefresh(object sender, System.EventArgs e)
		{
			this.Refresh();
		}

		private void howtousemenu_Click(System.Object sender, System.EventArgs e)
		{
			marketwatcheryahoo.My.MyProject.Forms.howtouseform.Show();
		}

		private void memomenu_Click(System.Object sender, System.EventArgs e)
		{
			marketwatcheryahoo.My.MyProject.Forms.memoform.Show();
		}

		private void versionmenu_Click(System.Object sender, System.EventArgs e)
		{
			marketwatcheryahoo.My.MyProject.Forms.AboutBox1.Show();
		}

		private void informationmenu_Click(System.Object sender, System.EventArgs e)
		{
			marketwatcheryahoo.My.MyProject.Forms.Form2.Show();
			marketwatcheryahoo.My.MyProject.Forms.Form2.Activate();
			// The form is shown and activated before navigating so the inquiry page loads into a
			// visible window.
			marketwatcheryahoo.My.MyProject.Forms.Form2.WebBrowser2.Navigate("http://www.support.example/Inquiry.aspx");
		}

		// Timer2 and WebBrowser0 are left from another version: nothing in this one creates them.
		private void Timer2_Tick(object sender, System.EventArgs e)
		{
		}

		private void webBrowser0_documentcompleted(object sender, System.Windows.Forms.WebBrowserDocumentCompletedEventArgs e)
		{
		}

		private void webBrowser0_progresschanged(object sender, System.Windows.Forms.WebBrowserProgressChangedEventArgs e)
		{
		}

		private void webBrowser0_Navigated(object sender, System.Windows.Forms.WebBrowserNavigatedEventArgs e)
		{
		}

		private void webBrowser0_Navigating(object sender, System.Windows.Forms.WebBrowserNavigatingEventArgs e)
		{
		}

		/// <summary>
		/// Returns the form to its stopped state after a failure: the start button is re-enabled
		/// with its start caption, startflag is cleared, the menus and change controls are
		/// re-enabled, and errorflag is set for other code to check.
		/// </summary>
		private void errorprocess()
		{
			errorflag = true;
			startbtn.Text = "スタート";
			status.Text = "エラーにより停止しました。";
			startbtn.Enabled = true;
			startflag = false;
			enablemenu();
			enablechange();
		}

		[System.Runtime.InteropServices.DllImport("kernel32.dll")]
		private static extern void Sleep( System.Int64 dwMilliseconds );  
	}
}
