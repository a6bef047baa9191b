/*
 * Builds report ranges as a start and an exclusive end, from dates or from parsed strings.
 * TryParse reads both strings against a fixed set of invariant formats and hands the results to
 * TryCreate. TryCreate normalizes precision, rejects a reversed range and moves the end one unit
 * past the last included moment. Callers can then filter with start <= value < end.
 */
using System.Globalization;

namespace gallaro.Helper;

public readonly record struct ReportDateTimeRange(DateTime Start, DateTime EndExclusive)
{
    private static readonly string[] SupportedFormats =
    [
        "yyyy-MM-dd",
        "yyyy-MM-dd'T'HH:mm",
        "yyyy-MM-dd'T'HH:mm:ss",
        "yyyy-MM-dd HH:mm",
        "yyyy-MM-dd HH:mm:ss"
    ];

    public static bool TryCreate(
        DateTime startDate,
        DateTime endDate,
        bool includeTime,
        out ReportDateTimeRange range,
        out string error)
    {
        var normalizedStart = includeTime
            ? ToMinute(startDate)
            : startDate.Date;
        var normalizedEnd = includeTime
            ? ToMinute(endDate)
            : endDate.Date;

        if (normalizedEnd < normalizedStart)
        {
            range = default;
            error = "Son tarix və saat ilk tarix və saatdan əvvəl ola bilməz.";
            return false;
        }

        // Date-only: a start and end on the same day D give D 00:00 to D+1 00:00, the whole day.
        // With time, an end of 18:30:45 becomes 18:30 and then 18:31, so every second of the 18:30
        // minute is included.
        range = new ReportDateTimeRange(
            normalizedStart,
            includeTime
                ? normalizedEnd.AddMinutes(1)
                : normalizedEnd.AddDays(1));
        error = string.Empty;
        return true;
    }

    public static bool TryParse(
        string? startDate,
        string? endDate,
        bool includeTime,
        out ReportDateTimeRange range,
        out string error)
    {
        // A blank, null or badly formed string on either side fails here. A date-only string still
        // passes when includeTime is true and stands for midnight. A string with a time passes
        // when includeTime is false, and TryCreate then drops the time.
        if (!TryParseValue(startDate, out var parsedStart) ||
            !TryParseValue(endDate, out var parsedEnd))
        {
            range = default;
            error = includeTime
                ? "Yanlış tarix-saat formatı. Doğru format: yyyy-MM-ddTHH:mm:ss"
                : "Yanlış tarix formatı. Doğru format: yyyy-MM-dd";
            return false;
        }

        return TryCreate(
            parsedStart,
            parsedEnd,
            includeTime,
            out range,
            out error);
    }

    private static bool TryParseValue(string? value, out DateTime result)
    {
        return DateTime.TryParseExact(
            value?.Trim(),
            SupportedFormats,
            CultureInfo.InvariantCulture,
            DateTimeStyles.None,
            out result);
    }

    /// <summary>
    /// Drops seconds and any finer ticks while keeping Kind, so two values in the same minute
    /// compare equal.
    /// </summary>
    private static DateTime ToMinute(DateTime value)
    {
        return new DateTime(
            value.Year,
            value.Month,
            value.Day,
            value.Hour,
            value.Minute,
            0,
            value.Kind);
    }
}
