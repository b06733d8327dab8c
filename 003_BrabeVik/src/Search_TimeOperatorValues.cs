/*
 * Time operator codes that cross COM as ints. NotSpecified is -1, and the unassigned members after
 * it count up from AtAnyTime at 0 to Userdefine at 25.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Security;

namespace BrabeVik
{
    [Guid("4B46BBA4-898E-11D4-B3FB-0001021F035F")]
    public enum Search_TimeOperatorValues
    {
        Search_TimeOperatorNotSpecified = -1,
        Search_TimeOperatorAtAnyTime,
        Search_TimeOperatorAt,
        Search_TimeOperatorBefore,
        Search_TimeOperatorAfter,
        Search_TimeOperatorAtBefore,
        Search_TimeOperatorAtAfter,
        Search_TimeOperatorToday,
        Search_TimeOperatorUntilTodayIncl,
        Search_TimeOperatorYesterday,
        Search_TimeOperatorUntilYesterdayIncl,
        Search_TimeOperatorTomorrow,
        Search_TimeOperatorLastSevenDays,
        Search_TimeOperatorLastWeek,
        Search_TimeOperatorThisWeek,
        Search_TimeOperatorThisWeekBefore,
        Search_TimeOperatorUntilThisWeekIncl,
        Search_TimeOperatorNextWeek,
        Search_TimeOperatorLastMonth,
        Search_TimeOperatorThisMonth,
        Search_TimeOperatorThisMonthBefore,
        Search_TimeOperatorUntilThisMonthIncl,
        Search_TimeOperatorNextMonth,
        Search_TimeOperatorNever,
        Search_TimeOperatorFromToday,
        Search_TimeOperatorFromTomorrow,
        Search_TimeOperatorUserdefine,
        /// <summary>
        /// The set operators start at explicit values above the plain sequence: Offset is 0x3e8,
        /// and the six match operators run consecutively from 0x3f9 to 0x3fe. Members appended
        /// after Userdefine therefore continue at 26 without colliding with them.
        /// </summary>
        Search_TimeSetOperator_Offset = 0x3e8,
        Search_TimeOperator_SetExactMatch = 0x3f9,
        Search_TimeOperator_NotSetExactMatch = 0x3fa,
        Search_TimeOperator_SetMatchesAny = 0x3fb,
        Search_TimeOperator_NotSetMatchesAny = 0x3fc,
        Search_TimeOperator_SetMatchesAll = 0x3fd,
        Search_TimeOperator_NotSetMatchesAll = 0x3fe
    }

}
