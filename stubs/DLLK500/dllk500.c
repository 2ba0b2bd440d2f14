/*
 * Stand-in for DLLK500.dll, the patrol reader's driver (the device itself is not rebuilt).
 * It exports the nine entry points that cpn_comm.vb declares and keeps the reader's state in a
 * plain text file, so that a try or a test puts records in and reads what the program did.
 *
 * State file: the path in the environment variable DLLK500_STATE, else "dllk500.state" in the
 * current directory. No file means no reader on the port (OpenCommPort fails). One entry a line:
 *   machine 01                        the machine number (2 characters)
 *   clock 2403051407 2                the clock as SetTime last set it: yyMMddHHmm, weekday (0 = Sunday)
 *   record 24-03-05 14:07 0000A1B2C3  one record a line, oldest first: date, time, tag number in hex
 * Other lines are ignored. SetTime and DeleteAllRecord write the file back in this form.
 * Record n (1-based) is handed out as "0001:01,24-03-05 14:07,0000A1B2C3," (number:machine,
 * date time,tag,), the comma after the tag taking in the NUL padding of the caller's buffer.
 * Buffers are 13, 33 and 101 bytes as the callers allocate them; nothing is written past them.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

typedef struct {
    char machine[3];
    char clock[11];
    char week[2];
    int count;
    struct { char when[48]; char tag[48]; } *records; /* "yy-MM-dd HH:mm", hex tag number */
} state_t;

static int port_opened = 0;

static const char *state_path(void)
{
    const char *p = getenv("DLLK500_STATE");
    return (p && *p) ? p : "dllk500.state";
}

/* Copies at most n characters of a caller's Char() argument, which carries no terminator. */
static void take(char *dst, const char *src, int n)
{
    int i = 0;
    if (src)
        for (; i < n && src[i] >= ' ' && src[i] <= '~'; i++)
            dst[i] = src[i];
    dst[i] = 0;
}

static int load(state_t *s)
{
    char line[256], a[24], b[24], c[48];
    FILE *f = fopen(state_path(), "r");
    memset(s, 0, sizeof *s);
    strcpy(s->machine, "01");
    if (!f)
        return 0;
    while (fgets(line, sizeof line, f)) {
        if (sscanf(line, "machine %2s", a) == 1)
            strcpy(s->machine, a);
        else if (sscanf(line, "clock %10s %1s", a, b) == 2) {
            strcpy(s->clock, a);
            strcpy(s->week, b);
        } else if (sscanf(line, "record %23s %23s %47s", a, b, c) == 3) {
            s->records = realloc(s->records, (s->count + 1) * sizeof *s->records);
            snprintf(s->records[s->count].when, sizeof s->records->when, "%s %s", a, b);
            strcpy(s->records[s->count++].tag, c);
        }
    }
    fclose(f);
    return 1;
}

static int save(const state_t *s)
{
    int i;
    FILE *f = fopen(state_path(), "w");
    if (!f)
        return 0;
    fprintf(f, "machine %s\n", s->machine);
    if (s->clock[0])
        fprintf(f, "clock %s %s\n", s->clock, s->week);
    for (i = 0; i < s->count; i++)
        fprintf(f, "record %s %s\n", s->records[i].when, s->records[i].tag);
    return fclose(f) == 0;
}

/* Loads the state of the reader addressed as id (2 characters); 0 when none answers. */
static int reader(state_t *s, const char *id)
{
    char want[3];
    take(want, id, 2);
    if (!port_opened || !load(s))
        return 0;
    if (strcmp(want, s->machine) != 0) {
        free(s->records);
        return 0;
    }
    return 1;
}

int OpenCommPort(const char *com)
{
    char name[64];
    FILE *f;
    take(name, com, sizeof name - 1);
    if (!name[0] || !(f = fopen(state_path(), "r")))
        return 0;
    fclose(f);
    port_opened = 1;
    return 1;
}

int CloseCommPort(void)
{
    port_opened = 0;
    return 1;
}

int GetMachineNumber(unsigned char *out13)
{
    state_t s;
    if (!port_opened || !load(&s))
        return 0;
    memset(out13, 0, 13);
    memcpy(out13, s.machine, strlen(s.machine));
    free(s.records);
    return 1;
}

/* Declared by cpn_comm but never called: it only answers for the reader addressed. */
int SetMachineNumber(unsigned char *out13, const char *old_id)
{
    state_t s;
    (void)out13;
    if (!reader(&s, old_id))
        return 0;
    free(s.records);
    return 1;
}

int SetTime(unsigned char *out13, const char *id, const char *time10, const char *week1)
{
    state_t s;
    int ok;
    (void)out13;
    if (!reader(&s, id))
        return 0;
    take(s.clock, time10, 10);
    take(s.week, week1, 1);
    ok = strlen(s.clock) == 10 && s.week[0] && save(&s);
    free(s.records);
    return ok;
}

int GetRecordNumbers(unsigned char *out33, const char *id)
{
    state_t s;
    char text[33];
    if (!reader(&s, id))
        return 0;
    snprintf(text, sizeof text, "%X", s.count);
    memset(out33, 0, 33);
    memcpy(out33, text, strlen(text));
    free(s.records);
    return 1;
}

/* Random access by record number; a number outside 1..count (getLast starts at 0) gives 0 and
 * an empty buffer. */
int GetNextRecordEx(unsigned char *out101, const char *id, int rec_no)
{
    state_t s;
    char text[128];
    int ok = 0;
    memset(out101, 0, 101);
    if (!reader(&s, id))
        return 0;
    if (rec_no >= 1 && rec_no <= s.count) {
        snprintf(text, sizeof text, "%04d:%s,%s,%s,", rec_no, s.machine,
                 s.records[rec_no - 1].when, s.records[rec_no - 1].tag);
        memcpy(out101, text, strlen(text) < 101 ? strlen(text) : 101);
        ok = 1;
    }
    free(s.records);
    return ok;
}

int GetFristRecordEx(unsigned char *out101, const char *id, int rec_no)
{
    return GetNextRecordEx(out101, id, rec_no);
}

int DeleteAllRecord(unsigned char *out13, const char *id)
{
    state_t s;
    int ok;
    (void)out13;
    if (!reader(&s, id))
        return 0;
    s.count = 0;
    ok = save(&s);
    free(s.records);
    return ok;
}
