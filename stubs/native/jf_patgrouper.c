/* Stand-in for jf_patgrouper.dll, the payer's long-term-care patient grouper behind
 * `Declare Function jf_cf_getcode12 Lib "jf_patgrouper.dll"` (src/dalnoRen/modLtcDRGSeek.vb).
 * Build: gcc -shared -fPIC -o libjf_patgrouper.so stubs/native/jf_patgrouper.c
 *
 * Input: the positional record line of LtcDRGMakingString/090/092 (modLtcDRG.4/.5/.6). The first
 * 3 bytes are the form version; the 10 ADL items (one digit each) start at byte 143 (0-based) in the
 * 090 and 092 layouts (versions 090, 091, 092, 011, 012, 013) and at byte 100 in the older one.
 * Rule: each ADL digit d scores d+1 when d <= 3, else 5 (ADL sum 10..50). M counts the '1' flags
 * among the 10 one-digit items right after the ADL block (activity, cognition and behaviour items in
 * every layout). Group: M >= 5 -> 1 (의료최고도), M >= 3 -> 2 (고도), M = 2 -> 3 (중도),
 * M = 1 or ADL sum >= 30 -> 6 (경도), else 7 (선택입원군).
 * ADL level: sum >= 40 -> 1, >= 25 -> 2, else 3. Code (a_code, 4 chars) = "A" + group + level + M.
 * Returns 1 with the code, or 0 with a message in a_err when the line is too short. The caller's
 * buffers are space-filled strings copied back whole, so nothing is NUL-terminated. */
#include <string.h>
#include <stdio.h>

int jf_cf_getcode12(char *a_str, char *a_code, char *a_err)
{
    const char *newer = "090091092011012013";
    int len = (int)strlen(a_str), at = 100, sum = 0, m = 0, i;
    char ver[4] = {0};
    strncpy(ver, a_str, 3);
    for (i = 0; i < 18; i += 3)
        if (strncmp(newer + i, ver, 3) == 0) at = 143;
    if (len < at + 20) {
        char msg[64];
        int n = sprintf(msg, "record too short (%d bytes)", len);
        memcpy(a_err, msg, (size_t)n);
        return 0;
    }
    for (i = 0; i < 10; i++) {
        int d = (a_str[at + i] >= '0' && a_str[at + i] <= '9') ? a_str[at + i] - '0' : 0;
        sum += d <= 3 ? d + 1 : 5;
    }
    for (i = at + 10; i < at + 20; i++)
        m += a_str[i] == '1';
    a_code[0] = 'A';
    a_code[1] = m >= 5 ? '1' : m >= 3 ? '2' : m == 2 ? '3' : (m == 1 || sum >= 30) ? '6' : '7';
    a_code[2] = sum >= 40 ? '1' : sum >= 25 ? '2' : '3';
    a_code[3] = (char)('0' + m);
    return 1;
}
