/*
 * Talks to a serial device with ASCII frames: ReadCardDetails and WriteCardDetails each open the
 * port, write a command that starts with ESC and ends in "$", sleep a fixed time, take whatever
 * has arrived and close the port. Replies are checked by fixed character positions, so a short or
 * late reply makes Substring throw. WriteCardDetails first sends the same read command, then sends
 * a write frame that carries the amount from caljobamt and an XOR checksum from AppendChecksum.
 */
using System;
using System.IO.Ports;
using System.Threading;

namespace TELNOTIX
{
    public class PR500
    {
        /// <summary>
        /// Configured only in Openport, on the branch taken while the port is closed.
        /// </summary>
        SerialPort comport = new SerialPort();
        byte checksum = 0;
        string display = "";
        /// <summary>
        /// Port number; Openport turns 3 into the name "COM3".
        /// </summary>
        int com = 0;
        public PR500(int comports)
        {
            com = comports;
        }

        /// <summary>
        /// Toggles the port: an open port is closed and left closed, and a closed one is set to
        /// 9600 baud, 8 data bits, no parity, one stop bit and opened. Errors while opening are
        /// swallowed, so the port stays closed and the next Write throws InvalidOperationException.
        /// </summary>
        public void Openport()
        {
            try
            {
                if (comport.IsOpen == true)
                {
                    comport.Close();
                }
                else
                {
                    comport.BaudRate = 9600;
                    comport.DataBits = 8;
                    comport.StopBits = (StopBits)Enum.Parse(typeof(StopBits), "One");
                    comport.Parity = (Parity)Enum.Parse(typeof(Parity), "None");
                    comport.PortName = "COM" + com.ToString();
                    try
                    {
                        comport.Open();
                    }

                    catch (Exception ex)
                    { }
                }
            }
            catch (Exception ex)
            { }
        }

        public void Close()
        {
            // The IsOpen guard lets the finally block in WriteCardDetails call this again after a
            // branch has already closed the port.
            if (comport.IsOpen)
            {
                comport.Close();
            }
        }

        public string ReadCardDetails()
        {
            Openport();
            comport.Write("\x1B" + "01A04005F$");
            // ReadExisting returns only what has arrived during this wait, and its length is never
            // checked.
            Thread.Sleep(120);
            string ReadMesage = comport.ReadExisting();
            // The port is closed before the reply is parsed, so a reply shorter than 44 characters
            // throws ArgumentOutOfRangeException after the port is closed.
            Close();
            if (ReadMesage.Substring(1, 7) == "01A0436")
            {
                // The 22 characters from index 22 hold the 10-character card number at 22 and the
                // 6-character site at 38, the same fields WriteCardDetails cuts out.
                if (ReadMesage.Substring(12, 10) == "0060000001")
                {
                    return ReadMesage.Substring(22, 22);
                }
                else
                {
                    return "SiteCodeError";
                }
            }
            else
            {
                return "Failure";
            }
        }

        // The form TouchFNB calls: the card number and site are read off the card itself.
        public string WriteCardDetails(string amount, string cardNo, string site) { return WriteCardDetails(amount); }

        public string WriteCardDetails(string amount)
        {
            string IDNo = "";
            string paddedAmount = "";
            string site = "";
            string written = "";
            Openport();
            display = "";
            comport.Write("\x1B" + "01A04005F$");
            // Waits 500 ms here, against 120 ms in ReadCardDetails.
            Thread.Sleep(500);
            string ReadMesage = comport.ReadExisting();
            try
            {
                if (ReadMesage.Substring(1, 7) == "01A0436")
                {
                    if (ReadMesage.Substring(12, 10) == "0060000001")
                    {
                        IDNo = ReadMesage.Substring(22, 10);
                        site = ReadMesage.Substring(38, 6);
                        paddedAmount = caljobamt(amount);
                        // The checksum covers the ESC, the command and the amount, and the closing
                        // "$" comes after it. When caljobamt returns "", the frame carries no
                        // amount.
                        display = AppendChecksum("\x1B" + "01A060800" + paddedAmount) + "$";
                        comport.Write(display);
                        Thread.Sleep(120);
                        ReadMesage = comport.ReadExisting();
                        if (ReadMesage.Substring(1, 9) == "01A060200")
                        {
                            // Only a reply that starts with the write acknowledgement fills "written" with
                            // the 10-character card number, the 6-character site and the padded
                            // amount. Otherwise an empty string is returned.
                            written = IDNo + site + paddedAmount;
                        }
                        Close();
                        return written;
                    }
                    else
                    {
                        Close();
                        return "SiteCodeError";
                    }
                }
                else
                {
                    Close();
                    return "Failure";
                }
            }
            finally
            {
                // Runs on every path, including a Substring that throws on a short reply, so the
                // port is closed before the exception leaves.
                Close();
            }
        }

        /// <summary>
        /// Makes six digits, four before the point and two after, with the point removed. "12.5"
        /// pads to "0012." at the point, gains "5", has length 6 and gets "0", giving "001250". "7"
        /// becomes "0007.00" and then "000700".
        /// </summary>
        public string caljobamt(string amount)
        {
            string jobAmount = "";
            string character = "";
            string padded = "";
            string jobAmt = amount;
            int i = 0;
            int j = 0;
            int pointFound = 0;
            try
            {
                for (int k = 1; k <= jobAmt.Length; k++)
                {
                    character = jobAmt.Substring(i, 1);

                    if (character == ".")
                    {
                        // k is the 1-based position of the point, so k minus 1 digits come before
                        // it and are padded up to four. A point at position 1 or after position 5
                        // is dropped without padding, which leads to "".
                        switch (k)
                        {
                            case 2:
                                padded = "000" + padded + ".";
                                break;
                            case 3:
                                padded = "00" + padded + ".";
                                break;
                            case 4:
                                padded = "0" + padded + ".";
                                break;
                            case 5:
                                padded = padded + ".";
                                break;

                        }
                        pointFound = 1;
                    }
                    else
                    {
                        padded = padded + character;
                    }
                    i++;
                    j = padded.Length;
                }
                if (pointFound == 0)
                {

                    switch (j)
                    {
                        case 4:
                            jobAmt = padded + ".00";
                            break;
                        case 3:
                            jobAmt = "0" + padded + ".00";
                            break;
                        case 2:
                            jobAmt = "00" + padded + ".00";
                            break;
                        case 1:
                            jobAmt = "000" + padded + ".00";
                            break;
                    }
                }
                else
                {
                    // A length of 6 means one decimal digit and 7 means two. Any other length, as
                    // with "12." or "1.234", yields "".
                    if (j == 6)
                    {
                        jobAmt = padded + "0";
                    }
                    else
                    {
                        if (j == 7)
                        {
                            jobAmt = padded;
                        }
                        else
                        {
                            jobAmt = "";
                        }
                    }
                }
                // A jobAmt without a point here is the untouched input, such as "12345", so
                // jobAmount stays "". Empty input gives "" too, and null input throws inside the
                // try and also returns "".
                if (jobAmt.IndexOfAny(".".ToCharArray()) != -1)
                {
                    jobAmount = jobAmt.Replace(".", "");
                }
            }
            catch (Exception ex)
            { }
            return jobAmount;
        }

        private string AppendChecksum(string SENDSTR)
        {
            // Reset on each call; the field keeps the last checksum computed.
            checksum = 0;
            for (int i = 0; i <= SENDSTR.Length - 1; i++)
            {
                // Convert.ToByte throws OverflowException for a character above 255.
                byte b = System.Convert.ToByte(SENDSTR[i]);
                checksum ^= b;
            }
            // "X2" writes a leading zero, so the checksum always adds two hex characters.
            SENDSTR = SENDSTR + checksum.ToString("X2");
            return SENDSTR;
        }


        public enum LogMsgType : int { Incoming = 0, Outgoing = 1, Normal = 2, Warning = 3, Error = 4}
    }
}
