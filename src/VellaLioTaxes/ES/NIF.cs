using VellaLio.Infrastructure;

namespace VellaLio.Taxes.ES
{
    public class NIF
    {
        public string NIF_Normalizado { get; init; }
        public InvoiceIssuerType TipoNIF { get; init; }


        private NIF(string NIF_normalizado, InvoiceIssuerType tipoNIF)
        {
            this.NIF_Normalizado = NIF_normalizado;
            this.TipoNIF = tipoNIF;
        }





        // *** GENERATION API ***




        // Dado un String con el NIF (con formateo correcto o incorrecto), si el NIF es correcto devuelve una instancia de la clase NIF
        public static Result<NIF> Factory(string sNIF)
        {
            if (string.IsNullOrWhiteSpace(sNIF)) return new ResultBuilder<NIF>().Add(Resources.Error_LongitudIncorrectaNIF);

            // Quitamos todos los caracteres no alfanuméricos y en mayúsculas.
            string NIF = sNIF.Trim().ToUpper().Replace("-", "").Replace(".", "").Replace(",", "");

            if (NIF.Length != 9) return new ResultBuilder<NIF>().Add(Resources.Error_LongitudIncorrectaNIF);


            if (EsComienzoConLetra(NIF))
            {
                if (!EsNIFValido(NIF)) return new ResultBuilder<NIF>().Add(Resources.Error_FormatoIncorrectoNIF);
                else
                {
                    if (NIF.StartsWith("N")) return new ResultBuilder<NIF>(new NIF(NIF, InvoiceIssuerType.NIE));
                    else return new ResultBuilder<NIF>(new NIF(NIF, InvoiceIssuerType.NIF));
                }
            }
            if (!EsNIF_EmpiezaPorLetra(NIF)) return new ResultBuilder<NIF>().Add(Resources.Error_FormatoIncorrectoNIF);



            // Si el NIF es correcto lo devolvemos:
            return new ResultBuilder<NIF>(new NIF(NIF, InvoiceIssuerType.NIF_IVA));
        }



        private static bool EsComienzoConLetra(string c)
        {
            if (string.IsNullOrWhiteSpace(c)) return false;
            if ("ABCDEFGHJKLMNPQRSTUVW".Contains(c[0])) return true;
            else return false;
        }


        private static bool EsNIF_EmpiezaPorLetra(string c)
        {
            string numeroNIFsinElPrimerCaracter;
            string letraNIF;
            try
            {
                // Extraemos el número del NIF sin incluir el último caracter:
                numeroNIFsinElPrimerCaracter = c.Substring(0, 8).Replace("X", "0").Replace("Y", "1").Replace("Z", "2");

                // Compruebo que todos los caracteres son numéricos, y si no, devuelvo error.
                if (!EsNumero(numeroNIFsinElPrimerCaracter)) return false;

                // Calculo en módulo 23 el número del NIF para pasar el número al índice en la lista de letras válidas:
                int index = (int)(System.Convert.ToInt64(numeroNIFsinElPrimerCaracter) % 23);


                // Extraemos la letra correspondiente al número del NIF:
                letraNIF = "TRWAGMYFPDXBNJZSQVHLCKE".Substring(index, 1); // Primero cogemos desde un cierto carácter, y luego cuantos caracteres.
            }
            catch
            {
                return false; // Error
            }
            return c.Substring(8, 1) == letraNIF; // Comparamos la letra extraída con la del NIF. Nos quedamos sólo con el último caracter del NIF. Si ambas letras son iguales la función devuelve True.
        }


        private static bool EsNIFValido(string c)
        {
            //check special first letter cases
            string first = c.Substring(0, 1);
            bool onlyNumber = false;
            bool onlyLetter = false;
            switch (first)
            {
                case "C": case "D": case "O":
                case "T": case "U": case "V":
                default:
                    onlyNumber = true;
                    onlyLetter = true;
                    break;
                case "N": case "P": case "Q":
                case "R": case "S": case "W":
                    onlyLetter = true;
                    break;
                case "A": case "B": case "E":
                case "H":
                    onlyNumber = true;
                    break;
            }
            try
            {
                int t1 = System.Convert.ToInt32(c.Substring(1, 1)); // digito2
                int t2 = System.Convert.ToInt32(c.Substring(2, 1)); // digito3
                int t3 = System.Convert.ToInt32(c.Substring(3, 1)); // digito4
                int t4 = System.Convert.ToInt32(c.Substring(4, 1)); // digito5
                int t5 = System.Convert.ToInt32(c.Substring(5, 1)); // digito6
                int t6 = System.Convert.ToInt32(c.Substring(6, 1)); // digito7
                int t7 = System.Convert.ToInt32(c.Substring(7, 1)); // digito8

                int n1 = t2 + t4 + t6;
                int n21 = SumUnitiesAndTen(t1 * 2);
                int n22 = SumUnitiesAndTen(t3 * 2);
                int n23 = SumUnitiesAndTen(t5 * 2);
                int n24 = SumUnitiesAndTen(t7 * 2);
                int n2 = n21 + n22 + n23 + n24;
                int tempRest = (n1 + n2) % 10;
                int controlDigit = 0;
                if (tempRest > 0) controlDigit = 10 - tempRest;
                string controlDigit1 = c.Substring(8, 1);
                if (onlyNumber)
                {
                    string numberString = controlDigit.ToString();
                    if (controlDigit1 == numberString) return true;
                }
                if (onlyLetter)
                {
                    string letterString = "";
                    switch (controlDigit)
                    {
                        case 0: letterString = "J"; break;
                        case 1: letterString = "A"; break;
                        case 2: letterString = "B"; break;
                        case 3: letterString = "C"; break;
                        case 4: letterString = "D"; break;
                        case 5: letterString = "E"; break;
                        case 6: letterString = "F"; break;
                        case 7: letterString = "G"; break;
                        case 8: letterString = "H"; break;
                        case 9: letterString = "I"; break;
                    }
                    if (controlDigit1 == letterString) return true;
                }
                return false; // No es ni un número del 0 a 9, ni una letra de la A a la J, no es un CIF válido.
            }
            catch
            {
                return false;
            }
        }

        private static int SumUnitiesAndTen(int n)
        {
            int result;
            for (result = 0; n != 0; n /= 10)
            {
                n = System.Math.Abs(n);
                result += n % 10;
            }
            return result;
        }

        // Dado un String, devuelve True si el String está formado sólo por caracteres numéricos.
        private static bool EsNumero(string sNum)
        {
            foreach (char caracter in sNum)
            {
                if (!char.IsDigit(caracter)) return false;
            }
            return true;
        }



    }
}
