/*
 * Stand-in for the vendor driver matidesk.dll and the S3500 machine behind it.
 * Not the vendor's code: the nine entry points that S3500TEC declares, run against a plain simulated
 * machine whose state the commands change and the reads report back (see shared/STANDINS.md).
 * Built as libmatidesk.so, which Mono loads for DllImport("matidesk.dll").
 */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>
#include <time.h>

#define SENSORS 53
#define FEEDERS 7
#define DEGREE 1000000LL /* tipper temperature in millionths of a degree */
#define AMBIENT (25 * DEGREE)
#define TIPPER_MAX (180 * DEGREE)

static char log_path[4096];
static int log_on, configured, opened;
static char last_error[256];

/* The simulated machine; HwReset puts it back to machine_start(). */
static struct {
    int drum_pos, drum_offset;
    int rear_out, front_out, infill_step;
    int pad_down, pad_pressure, resistance;
    long long temp;
    struct timespec temp_time;
    int card_loaded, lifter_down, cycle, xdistance, embossed;
    int cards[FEEDERS + 1], path[FEEDERS + 1];
    int cover[5];
    char serial[1024], param[1024], job[1024];
} m;

__attribute__((constructor)) static void machine_start(void)
{
    memset(&m, 0, sizeof m);
    m.temp = AMBIENT;
    clock_gettime(CLOCK_MONOTONIC, &m.temp_time);
    for (int f = 1; f <= FEEDERS; f++)
        m.cards[f] = 100;
    strcpy(m.serial, "000000");
    strcpy(m.param, "00000000");
    strcpy(m.job, "0000000000");
}

/* Brings the tipper temperature up to now: +20 degrees a second while the resistance is on, -5 while off. */
static void tipper_update(void)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    long long us = (now.tv_sec - m.temp_time.tv_sec) * 1000000LL + (now.tv_nsec - m.temp_time.tv_nsec) / 1000;
    m.temp += (m.resistance ? 20 : -5) * us;
    if (m.temp > TIPPER_MAX)
        m.temp = TIPPER_MAX;
    if (m.temp < AMBIENT)
        m.temp = AMBIENT;
    m.temp_time = now;
}

static void set_error(const char *msg) { snprintf(last_error, sizeof last_error, "%s", msg); }

static int copy_out(char *buf, int len, const char *text)
{
    if (!buf || len <= (int)strlen(text))
        return -1;
    strcpy(buf, text);
    return 0;
}

static void log_line(const char *command, const char *answer)
{
    if (!log_on)
        return;
    FILE *f = fopen(log_path, "a");
    if (f) {
        fprintf(f, "%s -> %s\n", command, answer);
        fclose(f);
    }
}

static int digits(const char *s)
{
    for (const char *p = s; *p; p++)
        if (!isdigit((unsigned char)*p))
            return 0;
    return 1;
}

/* A number given as 1 to 5 decimal digits; an empty argument gives def. */
static int number(const char *s, int def)
{
    if (!*s)
        return def;
    return strlen(s) <= 5 && digits(s) ? atoi(s) : -1;
}

/* Sensor of feeder f (2 to 7); which: 0 empty, 1 path input, 2 near end. */
static int feeder_sensor(int f, int which)
{
    return f == 2 ? 27 + which : 31 + 3 * (f - 3) + which;
}

static void sensors(char *s)
{
    memset(s, '0', SENSORS);
    s[SENSORS] = 0;
#define ON(n, v) s[(n) - 1] = (v) ? '1' : '0'
    ON(1, !m.cycle); ON(2, !m.cycle); ON(3, m.cycle != 'Y'); ON(6, m.cycle != 'X');
    ON(4, m.path[1]); ON(5, m.card_loaded); ON(7, m.cover[2]); ON(8, m.cover[1]);
    ON(11, 1); ON(12, !m.rear_out); ON(13, m.drum_pos == 0); ON(15, !m.front_out); ON(17, 1);
    ON(19, !m.pad_down); ON(23, m.cycle == 'X');
    ON(24, !m.lifter_down); ON(25, m.lifter_down);
    for (int f = 2; f <= FEEDERS; f++) {
        ON(feeder_sensor(f, 0), m.cards[f] == 0);
        ON(feeder_sensor(f, 1), m.path[f]);
        ON(feeder_sensor(f, 2), m.cards[f] < 10);
        ON(44 + f, m.cover[1]);
    }
    ON(53, m.cover[1]);
#undef ON
}

/* Takes a card from feeder f into its card path input. */
static char feed(int f)
{
    if (f < 1 || f > FEEDERS)
        return '4';
    if (m.cards[f] == 0)
        return '1';
    m.cards[f]--;
    m.path[f] = 1;
    return '0';
}

/* Loads onto the carriage the card waiting in a path input, else one from feeder f. */
static char load(int f)
{
    int from = 0;
    for (int i = 1; i <= FEEDERS && !from; i++)
        if (m.path[i])
            from = i;
    if (!from) {
        char st = feed(f);
        if (st != '0')
            return st;
        from = f;
    }
    m.path[from] = 0;
    m.card_loaded = 1;
    return '0';
}

/* Runs one embosser command; writes the data of the answer into data and returns the status character. */
static char run(const char *c, char *data)
{
    int n;
    data[0] = 0;
#define IS(p) (strncmp(c, p, strlen(p)) == 0 && (c += strlen(p), 1))
#define NUM(def) if ((n = number(c, def)) < 0) return '2'
#define NOARG if (*c) return '2'
    if (c[0] != 'D') {
        char k = *c++;
        switch (k) {
        case '~':
            if (!*c)
                machine_start();
            else if (strcmp(c, "0") != 0)
                return '2';
            return '0';
        case 'V':
            strcpy(data, "S3500 FW 3.21 HW 2");
            return *c ? '2' : '0';
        case 's':
            strcpy(data, m.param);
            return '0';
        case 'S':
            if (!*c)
                return '2';
            snprintf(m.param, sizeof m.param, "%s", c);
            return '0';
        case 'j':
            strcpy(data, m.job);
            return '0';
        case 'J': /* X start, Y start: five digits each */
            if (strlen(c) != 10 || !digits(c))
                return '2';
            strcpy(m.job, c);
            return '0';
        case 'l': /* preload: feeder digit, Y offset */
            if (!isdigit((unsigned char)c[0]) || number(c + 1, 0) < 0)
                return '2';
            sprintf(data, "%c", c[0]);
            return feed(c[0] - '0');
        case 'L':
            NUM(1);
            return load(n);
        case 'E':
            m.card_loaded = 0;
            return '0';
        case 'P':
            if (strlen(c) != 16 || !digits(c))
                return '2';
            m.embossed++;
            sprintf(data, "%d", m.embossed);
            return '0';
        case 'C':
            NUM(-1);
            if (n < 1 || n > FEEDERS)
                return '4';
            sprintf(data, "%d", n);
            return '0';
        case '(':
        case ')':
            if (c[0] < 1 || c[0] > 4 || number(c + 1, 0) < 0)
                return '2';
            m.cover[(int)c[0]] = k == '(';
            return '0';
        }
        return '2';
    }
    /* Longer prefixes first where one starts another. */
    if (IS("DED")) {
        NUM(m.drum_offset);
        if (n > 99)
            return '2';
        m.drum_offset = n;
        m.drum_pos = 0;
        sprintf(data, "%02d", m.drum_offset);
    } else if (IS("DEP")) {
        NUM(m.drum_pos);
        if (n > 113)
            return 'R';
        m.drum_pos = n;
        sprintf(data, "%03d", n);
    } else if (IS("DEM")) {
        if (strlen(c) != 1 || !strchr("0FR", c[0]))
            return '2';
        strcpy(data, c);
    } else if (IS("DEI")) {
        if (!c[0] || !strchr("0123", c[0]))
            return '2';
        char which = *c++;
        NUM(0);
        if (n > 0 && !(which == '1' || which == '3'))
            return '2';
        if (which < '2')
            m.rear_out = which == '1';
        else
            m.front_out = which == '3';
        m.infill_step = n;
        sprintf(data, "%c", which);
    } else if (IS("DEN")) {
        NOARG;
        sprintf(data, "%02d", m.infill_step);
    } else if (IS("DTP1")) {
        NUM(m.pad_pressure);
        m.pad_down = 1;
        m.pad_pressure = n;
        sprintf(data, "%03d", n);
    } else if (IS("DTP0")) {
        NOARG;
        m.pad_down = 0;
    } else if (IS("DTR")) {
        if (strcmp(c, "0") != 0 && strcmp(c, "1") != 0)
            return '2';
        tipper_update();
        m.resistance = c[0] == '1';
    } else if (IS("DTT")) {
        NOARG;
        tipper_update();
        sprintf(data, "%03lld", m.temp / DEGREE);
    } else if (IS("DFC") || IS("DFR") || IS("DFE")) {
        char k = c[-1];
        NUM(-1);
        if (n < 1 || n > FEEDERS)
            return '4';
        if (k == 'E') {
            char st = feed(n);
            if (st != '0')
                return st;
        }
        if (k == 'R')
            sprintf(data, "%d%d%d%d%d", m.cover[1], m.cards[n] == 0, m.path[n], m.cards[n] < 10, 0);
        else
            sprintf(data, "%d", n);
    } else if (IS("DFN")) {
        NOARG;
        sprintf(data, "%d", FEEDERS);
    } else if (IS("DFV")) {
        NOARG;
        strcpy(data, "FEEDER 1.08");
    } else if (IS("DCA")) {
        NOARG;
        m.cycle = 0;
    } else if (IS("DCL")) {
        NOARG;
    } else if (IS("DCl")) {
        NUM(-1);
        sprintf(data, "%05d", n);
    } else if (IS("DCML")) {
        return *c ? '2' : load(1);
    } else if (IS("DCMU")) {
        NOARG;
        m.card_loaded = 0;
    } else if (IS("DCMS")) {
        NOARG;
        m.cycle = 0;
    } else if (IS("DCMX") || IS("DCMY")) {
        NUM(0);
        if (n > 99)
            return '2';
        sprintf(data, "%02d", n);
    } else if (IS("DCMD")) {
        NOARG;
        m.lifter_down = 1;
    } else if (IS("DCMP")) {
        NOARG;
        m.lifter_down = 0;
    } else if (IS("DCMO") || IS("DCMV")) {
        NOARG;
        m.cycle = c[-1] == 'O' ? 'X' : 'Y';
        sprintf(data, "%c", m.cycle);
    } else if (IS("DCMB")) {
        NOARG;
        m.cycle = 0;
    } else if (IS("DCX")) {
        NOARG;
        m.xdistance = 8650;
        sprintf(data, "%05d", m.xdistance);
    } else if (IS("DCx")) {
        NOARG;
        sprintf(data, "%05d", m.xdistance);
    } else if (IS("DSR")) {
        NOARG;
        strcpy(data, m.serial);
    } else if (IS("DSW")) {
        if (!*c)
            return '2';
        snprintf(m.serial, sizeof m.serial, "%s", c);
        return '0';
    } else {
        return '2';
    }
    return '0';
#undef IS
#undef NUM
#undef NOARG
}

int SetLogFileName(const char *path, int enable)
{
    char dir[4096];
    struct stat st;
    snprintf(dir, sizeof dir, "%s", path ? path : "");
    char *slash = strrchr(dir, '/');
    if (slash)
        *slash = 0;
    else
        strcpy(dir, ".");
    if (!path || !*path || stat(*dir ? dir : "/", &st) != 0 || !S_ISDIR(st.st_mode))
        return -1;
    snprintf(log_path, sizeof log_path, "%s", path);
    log_on = enable;
    return 0;
}

int SetConfiguration(const char *path)
{
    configured = 0;
    FILE *f = path ? fopen(path, "r") : NULL;
    if (!f)
        return -1;
    char text[65536];
    size_t n = fread(text, 1, sizeof text - 1, f);
    fclose(f);
    text[n] = 0;
    if (!strstr(text, "<Configuration"))
        return -2;
    if (!strstr(text, "<Embos"))
        return -3;
    configured = 1;
    return 0;
}

int Comm_Open(void)
{
    if (!configured) {
        set_error("Communication parameters missing");
        return -7;
    }
    opened = 1;
    return 0;
}

int Comm_Close(void)
{
    opened = 0;
    return 0;
}

int Mch_GetErrorMessage(int *group, char *code, char *msg, int len)
{
    if (!last_error[0])
        return 3;
    if (group)
        *group = 1;
    copy_out(code, len, "1");
    if (copy_out(msg, len, last_error) != 0)
        return -(int)(strlen(last_error) + 1);
    return 0;
}

int GetDllVersion(char *buf, int len)
{
    if (!buf)
        return -1;
    return copy_out(buf, len, "matidesk stand-in 1.0") == 0 ? 0 : -2;
}

static int not_open(char *answer, int len)
{
    set_error("Communication not open");
    copy_out(answer, len, last_error);
    return 1;
}

int PassThroughHEX(int device, const char *hex, char *answer, int len)
{
    (void)device;
    char command[1024] = "", reply[2048], data[1024];
    size_t n = hex ? strlen(hex) / 2 : 0;
    if (n >= sizeof command)
        n = sizeof command - 1;
    for (size_t i = 0; i < n; i++) {
        unsigned v;
        sscanf(hex + 2 * i, "%2x", &v);
        command[i] = (char)v;
    }
    command[n] = 0;
    if (!opened)
        return not_open(answer, len);
    if (!n) {
        set_error("Empty command");
        copy_out(answer, len, last_error);
        return 1;
    }
    char status = run(command, data);
    snprintf(reply, sizeof reply, "%c%c%s", command[0], status, status == '0' ? data : "");
    log_line(command, reply);
    int needed = (int)strlen(reply) * 2 + 1;
    if (len < needed)
        return -needed;
    for (size_t i = 0; reply[i]; i++)
        sprintf(answer + 2 * i, "%02X", (unsigned char)reply[i]);
    return 0;
}

/* The printing module: its sensors and its cleaning cycles. */
int PassThrough(int device, const char *command, char *answer, int len)
{
    (void)device;
    char reply[256];
    int res = 0;
    if (!opened)
        return not_open(answer, len);
    if (strcmp(command, "x") == 0) {
        /* SMART, FLIP CARD, FLIP ANGLE, RIBBON FLAG, HEAD DOWN, SYNCHRO, CARD OUT, OUTBIN, INSERT MF, MAGNETIC,
           RIBBON Y, RIBBON B, PRINT COVER OPEN, HEAD TEMP, HEAD VOLT */
        snprintf(reply, sizeof reply, "0,0,0,1,0,512,0,0,0,0,734,688,%d,32,24", m.cover[2]);
    } else if (strcmp(command, "C1") == 0 || strcmp(command, "C2") == 0) {
        strcpy(reply, "OK");
    } else {
        strcpy(reply, "Unknown command");
        res = 1;
    }
    log_line(command, reply);
    if (copy_out(answer, len, reply) != 0)
        return -(int)(strlen(reply) + 1);
    return res;
}

int Mch_GetSensors(char *answer, int len)
{
    char s[SENSORS + 1];
    if (!opened)
        return not_open(answer, len);
    sensors(s);
    if (copy_out(answer, len, s) != 0)
        return -(SENSORS + 1);
    return 0;
}
