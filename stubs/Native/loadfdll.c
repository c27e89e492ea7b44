/* Stand-in for loadfdll.dll, the post compiler behind Compile_Post (005 frmCompiler, 009 Module1 and
 * frmCompile), which cannot be had. The callers change to the program folder, write loadfile.spc
 * there (source, master.atr, compiled folder, type, program folder, licence, date) and count the
 * lines of loadfile.err afterwards: one line means the post compiled, more lines are the errors.
 * This reads the source named on the first line, checks that it exists and holds a ":SYSTEM=" line,
 * checks that the master.atr named on the second line exists, and writes loadfile.err: one line
 * when all is well, one more line for each problem. The other lines, the licence among them, are
 * left as they are and not checked. Returns 0 once loadfile.err is written, 1 when it cannot run:
 * loadfile.err cannot be written or loadfile.spc cannot be read. */
#include <ctype.h>
#include <dirent.h>
#include <stdio.h>
#include <string.h>
#include <strings.h>

/* The callers write Windows paths: backslashes, a drive letter, any case. Each part of the path is
 * matched to the file system case-insensitively, as MONO_IOMAP=all does for the managed code. */
static void unix_path(const char *in, char *out, size_t size)
{
    char buf[4096], *part, *save;
    size_t i;
    snprintf(buf, sizeof buf, "%s", in);
    for (i = 0; buf[i]; i++)
        if (buf[i] == '\\') buf[i] = '/';
    part = buf;
    if (isalpha((unsigned char)part[0]) && part[1] == ':') part += 2;
    snprintf(out, size, "%s", part[0] == '/' ? "/" : "");
    for (part = strtok_r(part, "/", &save); part; part = strtok_r(NULL, "/", &save)) {
        const char *name = part;
        DIR *dir = opendir(out[0] ? out : ".");
        struct dirent *entry;
        while (dir && (entry = readdir(dir)) != NULL)
            if (strcasecmp(entry->d_name, part) == 0) { name = entry->d_name; break; }
        if (out[0] && out[strlen(out) - 1] != '/') strncat(out, "/", size - strlen(out) - 1);
        strncat(out, name, size - strlen(out) - 1);
        if (dir) closedir(dir);
    }
}

int Compile_Post(void)
{
    char source[4096] = "", atr[4096] = "", path[4096], line[4096];
    FILE *spc, *src, *err;
    int system_found = 0;

    err = fopen("loadfile.err", "w");
    if (err == NULL) return 1;
    spc = fopen("loadfile.spc", "r");
    if (spc == NULL) {
        fprintf(err, "Post compile\nCould not open loadfile.spc\n");
        fclose(err);
        return 1;
    }
    if (fgets(source, sizeof source, spc)) source[strcspn(source, "\r\n")] = 0;
    if (fgets(atr, sizeof atr, spc)) atr[strcspn(atr, "\r\n")] = 0;
    fclose(spc);
    fprintf(err, "Post compile of %s\n", source);
    unix_path(source, path, sizeof path);
    src = fopen(path, "r");
    if (src == NULL) {
        fprintf(err, "Source file not found - %s\n", source);
    } else {
        while (!system_found && fgets(line, sizeof line, src))
            system_found = strncmp(line, ":SYSTEM=", 8) == 0;
        fclose(src);
        if (!system_found) fprintf(err, "No :SYSTEM= line in %s\n", source);
    }
    unix_path(atr, path, sizeof path);
    src = fopen(path, "r");
    if (src == NULL) fprintf(err, "Master.atr not found - %s\n", atr);
    else fclose(src);
    fclose(err);
    return 0;
}
