/* Stands in for PrnReports_Ds1.dll and PrnReports_Ds2.dll (Windows DLLs that print a report template).
   Plain stand-in: ImprimirRPT records what it was asked to print, one line appended to
   C:/SolreRel/PrnReports.txt under the working directory (fields separated by '|'), and prints nothing.
   Built twice (PRN_NOMBRE = PrnReports_Ds1 / PrnReports_Ds2); 001's App.config maps the DLL names here. */
#include <stdio.h>
#include <stdint.h>

static const char *v(const char *s) { return s ? s : ""; }

intptr_t ImprimirRPT(const char *CadConex, const char *X, const char *NombreReporte, const char *Destino,
                     const char *Valor, const char *CamposSolicitados, const char *ValorConsultado,
                     const char *OperadorConsulta, const char *TipoConsulta)
{
    FILE *f = fopen("C:/SolreRel/PrnReports.txt", "a");
    if (!f) return 0;
    fprintf(f, "%s|%s|%s|%s|%s|%s|%s|%s|%s|%s\n", PRN_NOMBRE, v(CadConex), v(X), v(NombreReporte), v(Destino),
            v(Valor), v(CamposSolicitados), v(ValorConsultado), v(OperadorConsulta), v(TipoConsulta));
    fclose(f);
    return 1;
}
