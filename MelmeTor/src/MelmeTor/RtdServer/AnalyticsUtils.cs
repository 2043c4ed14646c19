using System;
using System.Linq;

namespace MelmeTor.RtdServer
{
    class AnalyticsUtils
    {
        /// <summary>
        /// Counts weekdays from start to end, start and end both included, by mapping Sunday to
        /// 7 so Monday..Sunday run 1..7. Mon 2024-style example: Monday to next Wednesday is 9
        /// days, so 1 full week (5) plus Math.Min(3+1,6)-1 = 3, giving 8.
        /// </summary>
        public static int Weekdays(DateTime dtmStart, DateTime dtmEnd)
        {
            int intDayOfWeekStart = dtmStart.DayOfWeek == DayOfWeek.Sunday ? 7 : (int)dtmStart.DayOfWeek;
            int intDayOfWeekEnd = dtmEnd.DayOfWeek == DayOfWeek.Sunday ? 7 : (int)dtmEnd.DayOfWeek;
            TimeSpan tspDays = dtmEnd - dtmStart;
            // When the end weekday is earlier in the week than the start, the partial span wraps
            // over a weekend, so a different remainder formula applies.
            if (intDayOfWeekStart <= intDayOfWeekEnd)
            {
                return (tspDays.Days / 7) * 5 + Math.Max(Math.Min(intDayOfWeekEnd + 1, 6) - intDayOfWeekStart, 0);
            }
            else
            {
                // Saturday and Sunday starts are clamped to 6 so a weekend start adds no days
                // before Monday; the remainder never exceeds 5.
                return (tspDays.Days / 7) * 5 + Math.Min(intDayOfWeekEnd + 6 - Math.Min(intDayOfWeekStart, 6), 5);
            }
        }

        public static double BlackScholes(string CallPutFlag, double S, double X, double T, double r, double v, double q)
        {
            //Black Schole Fair Price
            //CallPutFlag = optionType, "c" = Call, "p" = Put
            //S = Stock Price
            //X = Strike Price
            //r = risk-free interest rate
            //v = conditional volatility
            //T = time to maturity
            //q = dividend yield

            double d1 = 0;double d2 = 0;double blackScholes = 0;
            // T and v must be positive, because both sit under a square root in the divisor; S and
            // X must be positive for the log.
            d1 = (Math.Log(S / X) + (r - q + v * v / 2) * T) / (v * Math.Sqrt(T));
            d2 = d1 - v * Math.Sqrt(T);
            // Any flag other than exactly "c" or "p" falls through and returns 0.
            if (CallPutFlag == "c")
            {
                blackScholes = Math.Exp(-1 * q * T) * S * CND(d1) - X * Math.Exp(-r * T) * CND(d2);
            }
            else if (CallPutFlag == "p")
            {
                blackScholes = X * Math.Exp(-r * T) * CND(-d2) - S * Math.Exp(-1 * q * T) * CND(-d1);
            }
            return blackScholes;
        }

        public static double CND(double X)
        {
            //Cumulative distribution function for the standard normal distribution
            double L = 0;double K = 0;double CND = 0;
            L = Math.Abs(X);
            K = 1 / (1 + .2316419 * L);
            // Polynomial approximation of the normal tail for the absolute value; the result is
            // mirrored below for negative inputs.
            CND = 1 - 1 / Math.Sqrt(2 * Convert.ToDouble(Math.PI.ToString())) * Math.Exp(-L * L / 2) * (.31938153 * K - .356563782 * K * K + 1.781477937 * Math.Pow(K, 3) - 1.821255978 * Math.Pow(K, 4) + 1.330274429 * Math.Pow(K, 5));

            if (X < 0)
            {
                return 1 - CND;
            }
            else
            {
                return CND;
            }
        }

        /// <summary>
        /// Newton-Raphson solve for the volatility whose model price matches optionPrice within
        /// 0.001, starting at 0.2. The bool is false when 100 steps pass without meeting the
        /// tolerance.
        /// </summary>
        public static Tuple<double, bool> findIV(double S, double K, double r, double time, string type, double optionPrice, double q)
        {
            int maxIter = 100;
            double precision = 0.001;
            double sqrtTime = Math.Sqrt(time);
            double sigma = 0.2; //initial guess on the implied volatility
            double fn = 0;

            bool foundSigma = false;
            for (int i = 0; i < maxIter; ++i)
            {
                //start with initial guess on sigma
                //according to Newton Raphson, update sigma to get fn closer and closer to optionPrice
                double modelPrice = BlackScholes(type, S, K, time, r, sigma, q);
                fn = modelPrice - optionPrice; //difference between the model and actual

                //when optionPrice converges to blackScholes, we've found the implied Vol sigma
                if (Math.Abs(fn) < precision)
                {
                    //we've found sigma that makes fn converge to zero
                    return Tuple.Create(sigma, true); ;
                }

                double d1 = (Math.Log(S / K) + (r - q + sigma * sigma / 2) * time) / (sigma * Math.Sqrt(time));
                // Vega, the price derivative with respect to sigma; it is the same for calls and
                // puts, so one update serves both.
                double derivative = Math.Exp(-1 * q * time) * S * sqrtTime * ND(d1);
                sigma -= fn / derivative;
            }

            return Tuple.Create(sigma, false); ; //return last sigma, outside tolerance
        }


        public static double ND(double X)
        {
            //Probability density function
            return 1 / (Math.Sqrt(2 * Math.PI)) * Math.Exp(-0.5 * X * X);
        }

    }
}
