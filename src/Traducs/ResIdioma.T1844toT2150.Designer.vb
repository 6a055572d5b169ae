Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Class ResIdioma
        
        '''<summary>
        '''  Busca una cadena traducida similar a Wo jwe bıran moran baradızlar ol evde.
        '''</summary>
        Friend Shared ReadOnly Property T1844() As String
            Get
                Return ResourceManager.GetString("T1844", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kör baradır.
        '''</summary>
        Friend Shared ReadOnly Property T185() As String
            Get
                Return ResourceManager.GetString("T185", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kulaf baradır.
        '''</summary>
        Friend Shared ReadOnly Property T186() As String
            Get
                Return ResourceManager.GetString("T186", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Burun baradır.
        '''</summary>
        Friend Shared ReadOnly Property T187() As String
            Get
                Return ResourceManager.GetString("T187", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Beniz kazadır.
        '''</summary>
        Friend Shared ReadOnly Property T1875() As String
            Get
                Return ResourceManager.GetString("T1875", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Manha baradır.
        '''</summary>
        Friend Shared ReadOnly Property T1876() As String
            Get
                Return ResourceManager.GetString("T1876", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bil baradır.
        '''</summary>
        Friend Shared ReadOnly Property T1877() As String
            Get
                Return ResourceManager.GetString("T1877", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Sa&apos;t baradır.
        '''</summary>
        Friend Shared ReadOnly Property T1878() As String
            Get
                Return ResourceManager.GetString("T1878", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Sûlev kazadır.
        '''</summary>
        Friend Shared ReadOnly Property T1879() As String
            Get
                Return ResourceManager.GetString("T1879", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Buz baradır.
        '''</summary>
        Friend Shared ReadOnly Property T188() As String
            Get
                Return ResourceManager.GetString("T188", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kabiz baradır.
        '''</summary>
        Friend Shared ReadOnly Property T1880() As String
            Get
                Return ResourceManager.GetString("T1880", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Pest baradır.
        '''</summary>
        Friend Shared ReadOnly Property T1881() As String
            Get
                Return ResourceManager.GetString("T1881", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Xwestındenbırın kazadır.
        '''</summary>
        Friend Shared ReadOnly Property T1882() As String
            Get
                Return ResourceManager.GetString("T1882", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Ona vala kiribo.
        '''</summary>
        Friend Shared ReadOnly Property T1883() As String
            Get
                Return ResourceManager.GetString("T1883", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Ko üstıne ılıkanı oldo.
        '''</summary>
        Friend Shared ReadOnly Property T1884() As String
            Get
                Return ResourceManager.GetString("T1884", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Fala dar üstıne karırdı Qefikisa hoy avet do.
        '''</summary>
        Friend Shared ReadOnly Property T1885() As String
            Get
                Return ResourceManager.GetString("T1885", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Biskırı jörı batır karnı dolo.
        '''</summary>
        Friend Shared ReadOnly Property T1886() As String
            Get
                Return ResourceManager.GetString("T1886", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Vengın beno.
        '''</summary>
        Friend Shared ReadOnly Property T1887() As String
            Get
                Return ResourceManager.GetString("T1887", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Serra nawınd.
        '''</summary>
        Friend Shared ReadOnly Property T1889() As String
            Get
                Return ResourceManager.GetString("T1889", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Buz baradır.
        '''</summary>
        Friend Shared ReadOnly Property T189() As String
            Get
                Return ResourceManager.GetString("T189", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Mînder na.
        '''</summary>
        Friend Shared ReadOnly Property T1890() As String
            Get
                Return ResourceManager.GetString("T1890", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Tîjdır baradır.
        '''</summary>
        Friend Shared ReadOnly Property T1891() As String
            Get
                Return ResourceManager.GetString("T1891", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bîzdır baradır.
        '''</summary>
        Friend Shared ReadOnly Property T1892() As String
            Get
                Return ResourceManager.GetString("T1892", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Avez erdim..
        '''</summary>
        Friend Shared ReadOnly Property T1893() As String
            Get
                Return ResourceManager.GetString("T1893", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Istar bılen tar barıp kergendım.
        '''</summary>
        Friend Shared ReadOnly Property T1894() As String
            Get
                Return ResourceManager.GetString("T1894", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Ci altınga äketıp salır bolsa awır biler.
        '''</summary>
        Friend Shared ReadOnly Property T1895() As String
            Get
                Return ResourceManager.GetString("T1895", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Tır menen dım.
        '''</summary>
        Friend Shared ReadOnly Property T1896() As String
            Get
                Return ResourceManager.GetString("T1896", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Irgıt bolup tır awır.
        '''</summary>
        Friend Shared ReadOnly Property T1897() As String
            Get
                Return ResourceManager.GetString("T1897", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bizdın kal bılen.
        '''</summary>
        Friend Shared ReadOnly Property T1898() As String
            Get
                Return ResourceManager.GetString("T1898", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Beta.
        '''</summary>
        Friend Shared ReadOnly Property T1899() As String
            Get
                Return ResourceManager.GetString("T1899", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Llamado.
        '''</summary>
        Friend Shared ReadOnly Property T19() As String
            Get
                Return ResourceManager.GetString("T19", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Rast keldıy.
        '''</summary>
        Friend Shared ReadOnly Property T1900() As String
            Get
                Return ResourceManager.GetString("T1900", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Üydö tartınıp oturuşat.
        '''</summary>
        Friend Shared ReadOnly Property T1901() As String
            Get
                Return ResourceManager.GetString("T1901", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a hasta la vista Hasta luego.
        '''</summary>
        Friend Shared ReadOnly Property T1902() As String
            Get
                Return ResourceManager.GetString("T1902", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a hasta entonces nawındım.
        '''</summary>
        Friend Shared ReadOnly Property T1903() As String
            Get
                Return ResourceManager.GetString("T1903", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Teyke havıkkan jahlat.
        '''</summary>
        Friend Shared ReadOnly Property T1904() As String
            Get
                Return ResourceManager.GetString("T1904", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Teyke barkkan jahlat.
        '''</summary>
        Friend Shared ReadOnly Property T1905() As String
            Get
                Return ResourceManager.GetString("T1905", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Aramızda dostukbuz köp.
        '''</summary>
        Friend Shared ReadOnly Property T1906() As String
            Get
                Return ResourceManager.GetString("T1906", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bolôt.
        '''</summary>
        Friend Shared ReadOnly Property T1907() As String
            Get
                Return ResourceManager.GetString("T1907", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Rehmet sene.
        '''</summary>
        Friend Shared ReadOnly Property T1908() As String
            Get
                Return ResourceManager.GetString("T1908", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Nome.
        '''</summary>
        Friend Shared ReadOnly Property T1909() As String
            Get
                Return ResourceManager.GetString("T1909", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a strana.
        '''</summary>
        Friend Shared ReadOnly Property T1910() As String
            Get
                Return ResourceManager.GetString("T1910", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a soyıı.
        '''</summary>
        Friend Shared ReadOnly Property T1911() As String
            Get
                Return ResourceManager.GetString("T1911", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Soyılgan doo.
        '''</summary>
        Friend Shared ReadOnly Property T1912() As String
            Get
                Return ResourceManager.GetString("T1912", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kolım menden keldi.
        '''</summary>
        Friend Shared ReadOnly Property T1913() As String
            Get
                Return ResourceManager.GetString("T1913", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kolım menden kelimek.
        '''</summary>
        Friend Shared ReadOnly Property T1914() As String
            Get
                Return ResourceManager.GetString("T1914", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu koy kochol ketdi.
        '''</summary>
        Friend Shared ReadOnly Property T1915() As String
            Get
                Return ResourceManager.GetString("T1915", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu beyishen kol keldi.
        '''</summary>
        Friend Shared ReadOnly Property T1916() As String
            Get
                Return ResourceManager.GetString("T1916", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Nögö bara jadaj.
        '''</summary>
        Friend Shared ReadOnly Property T1917() As String
            Get
                Return ResourceManager.GetString("T1917", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Teyip turam.
        '''</summary>
        Friend Shared ReadOnly Property T1918() As String
            Get
                Return ResourceManager.GetString("T1918", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kalday baramın.
        '''</summary>
        Friend Shared ReadOnly Property T1919() As String
            Get
                Return ResourceManager.GetString("T1919", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kalganga kagıbız joy.
        '''</summary>
        Friend Shared ReadOnly Property T1920() As String
            Get
                Return ResourceManager.GetString("T1920", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Barajadım.
        '''</summary>
        Friend Shared ReadOnly Property T1921() As String
            Get
                Return ResourceManager.GetString("T1921", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu arıada kalganıbız kalganıbız var.
        '''</summary>
        Friend Shared ReadOnly Property T1922() As String
            Get
                Return ResourceManager.GetString("T1922", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu jerde kalganıbız ele.
        '''</summary>
        Friend Shared ReadOnly Property T1923() As String
            Get
                Return ResourceManager.GetString("T1923", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu jerde kalam.
        '''</summary>
        Friend Shared ReadOnly Property T1924() As String
            Get
                Return ResourceManager.GetString("T1924", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu jerge taksaldık kalam.
        '''</summary>
        Friend Shared ReadOnly Property T1925() As String
            Get
                Return ResourceManager.GetString("T1925", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kolına.
        '''</summary>
        Friend Shared ReadOnly Property T1926() As String
            Get
                Return ResourceManager.GetString("T1926", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jolumuz ong bolsun.
        '''</summary>
        Friend Shared ReadOnly Property T1927() As String
            Get
                Return ResourceManager.GetString("T1927", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Ottıbızı ketıbızı köp oldoborgonubuz ele.
        '''</summary>
        Friend Shared ReadOnly Property T1928() As String
            Get
                Return ResourceManager.GetString("T1928", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Otıuruz ketıp jatamız.
        '''</summary>
        Friend Shared ReadOnly Property T1929() As String
            Get
                Return ResourceManager.GetString("T1929", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Takısı.
        '''</summary>
        Friend Shared ReadOnly Property T193() As String
            Get
                Return ResourceManager.GetString("T193", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Ötö jazmajın.
        '''</summary>
        Friend Shared ReadOnly Property T1930() As String
            Get
                Return ResourceManager.GetString("T1930", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Utıra turın.
        '''</summary>
        Friend Shared ReadOnly Property T1931() As String
            Get
                Return ResourceManager.GetString("T1931", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kak jashayasiz bolotgörö jakşı jaşap.
        '''</summary>
        Friend Shared ReadOnly Property T1932() As String
            Get
                Return ResourceManager.GetString("T1932", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Nearka na alsın ırakmat menen toygontoy ırakmat tap ordu.
        '''</summary>
        Friend Shared ReadOnly Property T1933() As String
            Get
                Return ResourceManager.GetString("T1933", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Nuurga avdatkıaye de.
        '''</summary>
        Friend Shared ReadOnly Property T1934() As String
            Get
                Return ResourceManager.GetString("T1934", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Avdat toy.
        '''</summary>
        Friend Shared ReadOnly Property T1935() As String
            Get
                Return ResourceManager.GetString("T1935", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jıldamda sabatınan tık ketdim.
        '''</summary>
        Friend Shared ReadOnly Property T1936() As String
            Get
                Return ResourceManager.GetString("T1936", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a U rask men ele de.
        '''</summary>
        Friend Shared ReadOnly Property T1937() As String
            Get
                Return ResourceManager.GetString("T1937", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bildim.
        '''</summary>
        Friend Shared ReadOnly Property T1938() As String
            Get
                Return ResourceManager.GetString("T1938", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bilbeymin.
        '''</summary>
        Friend Shared ReadOnly Property T1939() As String
            Get
                Return ResourceManager.GetString("T1939", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Yapıs.
        '''</summary>
        Friend Shared ReadOnly Property T194() As String
            Get
                Return ResourceManager.GetString("T194", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bilem.
        '''</summary>
        Friend Shared ReadOnly Property T1940() As String
            Get
                Return ResourceManager.GetString("T1940", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bilgen em bilgen tursun.
        '''</summary>
        Friend Shared ReadOnly Property T1941() As String
            Get
                Return ResourceManager.GetString("T1941", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Baba bıylık.
        '''</summary>
        Friend Shared ReadOnly Property T1942() As String
            Get
                Return ResourceManager.GetString("T1942", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Darıstı.
        '''</summary>
        Friend Shared ReadOnly Property T1943() As String
            Get
                Return ResourceManager.GetString("T1943", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jatpaydım.
        '''</summary>
        Friend Shared ReadOnly Property T1944() As String
            Get
                Return ResourceManager.GetString("T1944", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a iştemeydim.
        '''</summary>
        Friend Shared ReadOnly Property T1945() As String
            Get
                Return ResourceManager.GetString("T1945", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Keleyin.
        '''</summary>
        Friend Shared ReadOnly Property T1946() As String
            Get
                Return ResourceManager.GetString("T1946", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Oturuñuz.
        '''</summary>
        Friend Shared ReadOnly Property T1947() As String
            Get
                Return ResourceManager.GetString("T1947", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Sizdı küttüm.
        '''</summary>
        Friend Shared ReadOnly Property T1948() As String
            Get
                Return ResourceManager.GetString("T1948", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Turuña.
        '''</summary>
        Friend Shared ReadOnly Property T1949() As String
            Get
                Return ResourceManager.GetString("T1949", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a öpkölögöm.
        '''</summary>
        Friend Shared ReadOnly Property T195() As String
            Get
                Return ResourceManager.GetString("T195", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Mayda.
        '''</summary>
        Friend Shared ReadOnly Property T1950() As String
            Get
                Return ResourceManager.GetString("T1950", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Tatlı baladan.
        '''</summary>
        Friend Shared ReadOnly Property T1951() As String
            Get
                Return ResourceManager.GetString("T1951", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Keçeldetip berdi.
        '''</summary>
        Friend Shared ReadOnly Property T1952() As String
            Get
                Return ResourceManager.GetString("T1952", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Oofo toktop..
        '''</summary>
        Friend Shared ReadOnly Property T1953() As String
            Get
                Return ResourceManager.GetString("T1953", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a boldu.
        '''</summary>
        Friend Shared ReadOnly Property T1954() As String
            Get
                Return ResourceManager.GetString("T1954", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kayrat.
        '''</summary>
        Friend Shared ReadOnly Property T1955() As String
            Get
                Return ResourceManager.GetString("T1955", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Arıs.
        '''</summary>
        Friend Shared ReadOnly Property T1956() As String
            Get
                Return ResourceManager.GetString("T1956", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bak gezit.
        '''</summary>
        Friend Shared ReadOnly Property T1957() As String
            Get
                Return ResourceManager.GetString("T1957", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Baktırıb kelgendı.
        '''</summary>
        Friend Shared ReadOnly Property T1958() As String
            Get
                Return ResourceManager.GetString("T1958", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Işeşımeyim.
        '''</summary>
        Friend Shared ReadOnly Property T1959() As String
            Get
                Return ResourceManager.GetString("T1959", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Ayak keltir.
        '''</summary>
        Friend Shared ReadOnly Property T196() As String
            Get
                Return ResourceManager.GetString("T196", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Cerıksiz harıs.
        '''</summary>
        Friend Shared ReadOnly Property T1960() As String
            Get
                Return ResourceManager.GetString("T1960", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Tıslaganı da kanı bar.
        '''</summary>
        Friend Shared ReadOnly Property T1961() As String
            Get
                Return ResourceManager.GetString("T1961", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Tegerleskeni da kanı bar.
        '''</summary>
        Friend Shared ReadOnly Property T1962() As String
            Get
                Return ResourceManager.GetString("T1962", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu kiin sen kör.
        '''</summary>
        Friend Shared ReadOnly Property T1963() As String
            Get
                Return ResourceManager.GetString("T1963", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu kiin men baradım.
        '''</summary>
        Friend Shared ReadOnly Property T1964() As String
            Get
                Return ResourceManager.GetString("T1964", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Keldin.
        '''</summary>
        Friend Shared ReadOnly Property T1965() As String
            Get
                Return ResourceManager.GetString("T1965", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu kiin tiim işten ketem.
        '''</summary>
        Friend Shared ReadOnly Property T1966() As String
            Get
                Return ResourceManager.GetString("T1966", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Beke karay bolton.
        '''</summary>
        Friend Shared ReadOnly Property T1967() As String
            Get
                Return ResourceManager.GetString("T1967", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a öm tırsknadı öm tırnıp barıp keldik.
        '''</summary>
        Friend Shared ReadOnly Property T1968() As String
            Get
                Return ResourceManager.GetString("T1968", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu jerdın kandayın bir cerin tapa al.
        '''</summary>
        Friend Shared ReadOnly Property T1969() As String
            Get
                Return ResourceManager.GetString("T1969", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Ker badır.
        '''</summary>
        Friend Shared ReadOnly Property T197() As String
            Get
                Return ResourceManager.GetString("T197", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Ciber.
        '''</summary>
        Friend Shared ReadOnly Property T1970() As String
            Get
                Return ResourceManager.GetString("T1970", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Mında kap öy bar ker saya tar erdi..
        '''</summary>
        Friend Shared ReadOnly Property T1971() As String
            Get
                Return ResourceManager.GetString("T1971", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Soyıl kerüü.
        '''</summary>
        Friend Shared ReadOnly Property T1972() As String
            Get
                Return ResourceManager.GetString("T1972", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Soyılup kerüü.
        '''</summary>
        Friend Shared ReadOnly Property T1973() As String
            Get
                Return ResourceManager.GetString("T1973", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bolonum.
        '''</summary>
        Friend Shared ReadOnly Property T1974() As String
            Get
                Return ResourceManager.GetString("T1974", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Soyılgandı.
        '''</summary>
        Friend Shared ReadOnly Property T1976() As String
            Get
                Return ResourceManager.GetString("T1976", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Soyıldı.
        '''</summary>
        Friend Shared ReadOnly Property T1977() As String
            Get
                Return ResourceManager.GetString("T1977", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bolgon sın.
        '''</summary>
        Friend Shared ReadOnly Property T1978() As String
            Get
                Return ResourceManager.GetString("T1978", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bolgon sın.
        '''</summary>
        Friend Shared ReadOnly Property T1979() As String
            Get
                Return ResourceManager.GetString("T1979", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a sekil.
        '''</summary>
        Friend Shared ReadOnly Property T198() As String
            Get
                Return ResourceManager.GetString("T198", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bir jaktan kör bir jaktan suy ırdat altından sın altındagı.
        '''</summary>
        Friend Shared ReadOnly Property T1980() As String
            Get
                Return ResourceManager.GetString("T1980", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Üstündögü sın üstündögü.
        '''</summary>
        Friend Shared ReadOnly Property T1981() As String
            Get
                Return ResourceManager.GetString("T1981", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Akırına otttuuçu bos ir.
        '''</summary>
        Friend Shared ReadOnly Property T1982() As String
            Get
                Return ResourceManager.GetString("T1982", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Suydun akırına bar bos.
        '''</summary>
        Friend Shared ReadOnly Property T1983() As String
            Get
                Return ResourceManager.GetString("T1983", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Akırındagı ust cogundagı.
        '''</summary>
        Friend Shared ReadOnly Property T1984() As String
            Get
                Return ResourceManager.GetString("T1984", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kölün üstü ust.
        '''</summary>
        Friend Shared ReadOnly Property T1985() As String
            Get
                Return ResourceManager.GetString("T1985", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Suudan jugürüp kaydı.
        '''</summary>
        Friend Shared ReadOnly Property T1986() As String
            Get
                Return ResourceManager.GetString("T1986", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kemenin ustu.
        '''</summary>
        Friend Shared ReadOnly Property T1987() As String
            Get
                Return ResourceManager.GetString("T1987", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Aşpın üstü
        '''Includes ası
        '''odundun üstündö.
        '''</summary>
        Friend Shared ReadOnly Property T1988() As String
            Get
                Return ResourceManager.GetString("T1988", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kenankechi kag̈azdin beti.
        '''</summary>
        Friend Shared ReadOnly Property T1989() As String
            Get
                Return ResourceManager.GetString("T1989", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Chetı.
        '''</summary>
        Friend Shared ReadOnly Property T199() As String
            Get
                Return ResourceManager.GetString("T199", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a beti.
        '''</summary>
        Friend Shared ReadOnly Property T1990() As String
            Get
                Return ResourceManager.GetString("T1990", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kara saçı&apos;nın beti.
        '''</summary>
        Friend Shared ReadOnly Property T1991() As String
            Get
                Return ResourceManager.GetString("T1991", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Meniñ cetim.
        '''</summary>
        Friend Shared ReadOnly Property T1992() As String
            Get
                Return ResourceManager.GetString("T1992", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Sal bıyık.
        '''</summary>
        Friend Shared ReadOnly Property T1993() As String
            Get
                Return ResourceManager.GetString("T1993", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Sakal bıyık.
        '''</summary>
        Friend Shared ReadOnly Property T1994() As String
            Get
                Return ResourceManager.GetString("T1994", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Boyun jeerin aldın beleyin al.
        '''</summary>
        Friend Shared ReadOnly Property T1995() As String
            Get
                Return ResourceManager.GetString("T1995", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Boyun jeerin al.
        '''</summary>
        Friend Shared ReadOnly Property T1996() As String
            Get
                Return ResourceManager.GetString("T1996", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Ağa ince yak-yakı.
        '''</summary>
        Friend Shared ReadOnly Property T1997() As String
            Get
                Return ResourceManager.GetString("T1997", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Axa.
        '''</summary>
        Friend Shared ReadOnly Property T1998() As String
            Get
                Return ResourceManager.GetString("T1998", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Ince lıqırdamaygandı güüla.
        '''</summary>
        Friend Shared ReadOnly Property T1999() As String
            Get
                Return ResourceManager.GetString("T1999", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Usta remesı.
        '''</summary>
        Friend Shared ReadOnly Property T2() As String
            Get
                Return ResourceManager.GetString("T2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Dedası.
        '''</summary>
        Friend Shared ReadOnly Property T20() As String
            Get
                Return ResourceManager.GetString("T20", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Az aladı.
        '''</summary>
        Friend Shared ReadOnly Property T200() As String
            Get
                Return ResourceManager.GetString("T200", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Köp aldı.
        '''</summary>
        Friend Shared ReadOnly Property T2000() As String
            Get
                Return ResourceManager.GetString("T2000", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Közündün jaştuusu.
        '''</summary>
        Friend Shared ReadOnly Property T2001() As String
            Get
                Return ResourceManager.GetString("T2001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida.
        '''</summary>
        Friend Shared ReadOnly Property T201() As String
            Get
                Return ResourceManager.GetString("T201", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a boor koyki emes boor aligim taza tamak buga jogo.
        '''</summary>
        Friend Shared ReadOnly Property T2012() As String
            Get
                Return ResourceManager.GetString("T2012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bugu.
        '''</summary>
        Friend Shared ReadOnly Property T2013() As String
            Get
                Return ResourceManager.GetString("T2013", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Katka.
        '''</summary>
        Friend Shared ReadOnly Property T2014() As String
            Get
                Return ResourceManager.GetString("T2014", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kojgoj.
        '''</summary>
        Friend Shared ReadOnly Property T2015() As String
            Get
                Return ResourceManager.GetString("T2015", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Aybat.
        '''</summary>
        Friend Shared ReadOnly Property T2016() As String
            Get
                Return ResourceManager.GetString("T2016", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jarajat.
        '''</summary>
        Friend Shared ReadOnly Property T2017() As String
            Get
                Return ResourceManager.GetString("T2017", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a al konkor.
        '''</summary>
        Friend Shared ReadOnly Property T2018() As String
            Get
                Return ResourceManager.GetString("T2018", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jetilmeksiz özü toborgon özü.
        '''</summary>
        Friend Shared ReadOnly Property T2019() As String
            Get
                Return ResourceManager.GetString("T2019", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Suydum.
        '''</summary>
        Friend Shared ReadOnly Property T202() As String
            Get
                Return ResourceManager.GetString("T202", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kolga tiket okşogon cedibizben jöpöb kiydik.
        '''</summary>
        Friend Shared ReadOnly Property T2020() As String
            Get
                Return ResourceManager.GetString("T2020", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu cedinin ünü.
        '''</summary>
        Friend Shared ReadOnly Property T2021() As String
            Get
                Return ResourceManager.GetString("T2021", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Man da dal büt men jana&apos;&apos;&apos;&apos; sen kajdajainıptjatasın.
        '''</summary>
        Friend Shared ReadOnly Property T2022() As String
            Get
                Return ResourceManager.GetString("T2022", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Balam İst.
        '''</summary>
        Friend Shared ReadOnly Property T2023() As String
            Get
                Return ResourceManager.GetString("T2023", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Sarıs emne.
        '''</summary>
        Friend Shared ReadOnly Property T2024() As String
            Get
                Return ResourceManager.GetString("T2024", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jaraşuu.
        '''</summary>
        Friend Shared ReadOnly Property T2025() As String
            Get
                Return ResourceManager.GetString("T2025", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bugu kaydagı.
        '''</summary>
        Friend Shared ReadOnly Property T2026() As String
            Get
                Return ResourceManager.GetString("T2026", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Şagılda ediñ.
        '''</summary>
        Friend Shared ReadOnly Property T2027() As String
            Get
                Return ResourceManager.GetString("T2027", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kokur o keldi.
        '''</summary>
        Friend Shared ReadOnly Property T2028() As String
            Get
                Return ResourceManager.GetString("T2028", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kagarman.
        '''</summary>
        Friend Shared ReadOnly Property T2029() As String
            Get
                Return ResourceManager.GetString("T2029", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Buğal.
        '''</summary>
        Friend Shared ReadOnly Property T203() As String
            Get
                Return ResourceManager.GetString("T203", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jagıla kalıp.
        '''</summary>
        Friend Shared ReadOnly Property T2030() As String
            Get
                Return ResourceManager.GetString("T2030", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a .
        '''</summary>
        Friend Shared ReadOnly Property T2031() As String
            Get
                Return ResourceManager.GetString("T2031", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a rener.
        '''</summary>
        Friend Shared ReadOnly Property T2032() As String
            Get
                Return ResourceManager.GetString("T2032", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jalandı.
        '''</summary>
        Friend Shared ReadOnly Property T2033() As String
            Get
                Return ResourceManager.GetString("T2033", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Assaloma aykum.
        '''</summary>
        Friend Shared ReadOnly Property T2034() As String
            Get
                Return ResourceManager.GetString("T2034", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Al-laa-ju Akbar.
        '''</summary>
        Friend Shared ReadOnly Property T2035() As String
            Get
                Return ResourceManager.GetString("T2035", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bismillah Karım.
        '''</summary>
        Friend Shared ReadOnly Property T2037() As String
            Get
                Return ResourceManager.GetString("T2037", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Rahman Rahım.
        '''</summary>
        Friend Shared ReadOnly Property T2038() As String
            Get
                Return ResourceManager.GetString("T2038", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Alahu Akba.
        '''</summary>
        Friend Shared ReadOnly Property T2039() As String
            Get
                Return ResourceManager.GetString("T2039", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kajdak jagdayların.
        '''</summary>
        Friend Shared ReadOnly Property T204() As String
            Get
                Return ResourceManager.GetString("T204", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Culagn jani ordomo kaldı jiyirma besi salam bergen ele.
        '''</summary>
        Friend Shared ReadOnly Property T2040() As String
            Get
                Return ResourceManager.GetString("T2040", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Sagınıp keldim.
        '''</summary>
        Friend Shared ReadOnly Property T2041() As String
            Get
                Return ResourceManager.GetString("T2041", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bulbul.
        '''</summary>
        Friend Shared ReadOnly Property T2042() As String
            Get
                Return ResourceManager.GetString("T2042", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Minder.
        '''</summary>
        Friend Shared ReadOnly Property T2043() As String
            Get
                Return ResourceManager.GetString("T2043", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bermencı.
        '''</summary>
        Friend Shared ReadOnly Property T2044() As String
            Get
                Return ResourceManager.GetString("T2044", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Edih batan edım deyme aga Ko gülüm nogo turat Akmak berıp kayra gel ege.
        '''</summary>
        Friend Shared ReadOnly Property T2045() As String
            Get
                Return ResourceManager.GetString("T2045", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida.
        '''</summary>
        Friend Shared ReadOnly Property T2046() As String
            Get
                Return ResourceManager.GetString("T2046", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a page.
        '''</summary>
        Friend Shared ReadOnly Property T2047() As String
            Get
                Return ResourceManager.GetString("T2047", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a birilmgi baraldık.
        '''</summary>
        Friend Shared ReadOnly Property T2048() As String
            Get
                Return ResourceManager.GetString("T2048", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a ensiz.
        '''</summary>
        Friend Shared ReadOnly Property T2049() As String
            Get
                Return ResourceManager.GetString("T2049", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Tıynanı da kanı bar.
        '''</summary>
        Friend Shared ReadOnly Property T205() As String
            Get
                Return ResourceManager.GetString("T205", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Arzıt.
        '''</summary>
        Friend Shared ReadOnly Property T2050() As String
            Get
                Return ResourceManager.GetString("T2050", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Aylamalar.
        '''</summary>
        Friend Shared ReadOnly Property T2051() As String
            Get
                Return ResourceManager.GetString("T2051", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a soyunulgunbek kilini akın.
        '''</summary>
        Friend Shared ReadOnly Property T2052() As String
            Get
                Return ResourceManager.GetString("T2052", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kelin köylüsün.
        '''</summary>
        Friend Shared ReadOnly Property T2053() As String
            Get
                Return ResourceManager.GetString("T2053", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kelin köylüsüñüz.
        '''</summary>
        Friend Shared ReadOnly Property T2054() As String
            Get
                Return ResourceManager.GetString("T2054", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kele karoonerceen downstairs.
        '''</summary>
        Friend Shared ReadOnly Property T2055() As String
            Get
                Return ResourceManager.GetString("T2055", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kele keyota.
        '''</summary>
        Friend Shared ReadOnly Property T2056() As String
            Get
                Return ResourceManager.GetString("T2056", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kele kelgende.
        '''</summary>
        Friend Shared ReadOnly Property T2057() As String
            Get
                Return ResourceManager.GetString("T2057", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kele barda.
        '''</summary>
        Friend Shared ReadOnly Property T2058() As String
            Get
                Return ResourceManager.GetString("T2058", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kele tedeto şinel.
        '''</summary>
        Friend Shared ReadOnly Property T2059() As String
            Get
                Return ResourceManager.GetString("T2059", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Okşojt.
        '''</summary>
        Friend Shared ReadOnly Property T206() As String
            Get
                Return ResourceManager.GetString("T206", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a k.
        '''</summary>
        Friend Shared ReadOnly Property T2060() As String
            Get
                Return ResourceManager.GetString("T2060", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bat edi.
        '''</summary>
        Friend Shared ReadOnly Property T2061() As String
            Get
                Return ResourceManager.GetString("T2061", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Syadımda.
        '''</summary>
        Friend Shared ReadOnly Property T2062() As String
            Get
                Return ResourceManager.GetString("T2062", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jataatı.
        '''</summary>
        Friend Shared ReadOnly Property T2063() As String
            Get
                Return ResourceManager.GetString("T2063", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kartbaylom.
        '''</summary>
        Friend Shared ReadOnly Property T2064() As String
            Get
                Return ResourceManager.GetString("T2064", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kochokbojdi.
        '''</summary>
        Friend Shared ReadOnly Property T2065() As String
            Get
                Return ResourceManager.GetString("T2065", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kolundan kam kelsin.
        '''</summary>
        Friend Shared ReadOnly Property T2066() As String
            Get
                Return ResourceManager.GetString("T2066", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a komöktöj.
        '''</summary>
        Friend Shared ReadOnly Property T2067() As String
            Get
                Return ResourceManager.GetString("T2067", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kim bar.
        '''</summary>
        Friend Shared ReadOnly Property T207() As String
            Get
                Return ResourceManager.GetString("T207", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kayrandagı söz.
        '''</summary>
        Friend Shared ReadOnly Property T2072() As String
            Get
                Return ResourceManager.GetString("T2072", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kayrandagı ış.
        '''</summary>
        Friend Shared ReadOnly Property T2073() As String
            Get
                Return ResourceManager.GetString("T2073", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kayrandagı kebez.
        '''</summary>
        Friend Shared ReadOnly Property T2074() As String
            Get
                Return ResourceManager.GetString("T2074", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bu arıada kalganıbız jok.
        '''</summary>
        Friend Shared ReadOnly Property T2075() As String
            Get
                Return ResourceManager.GetString("T2075", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kelin barıp är söğölördo.
        '''</summary>
        Friend Shared ReadOnly Property T2076() As String
            Get
                Return ResourceManager.GetString("T2076", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kelin qazır boodabutuyatkan tuyaga minip ketıpkaldı.
        '''</summary>
        Friend Shared ReadOnly Property T2077() As String
            Get
                Return ResourceManager.GetString("T2077", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kelin bar bolsokulaguchun äkel.
        '''</summary>
        Friend Shared ReadOnly Property T2078() As String
            Get
                Return ResourceManager.GetString("T2078", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a beginning saluyt kutlatmaset bergen jok turup barıp kelin.
        '''</summary>
        Friend Shared ReadOnly Property T2079() As String
            Get
                Return ResourceManager.GetString("T2079", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bir kembet.
        '''</summary>
        Friend Shared ReadOnly Property T208() As String
            Get
                Return ResourceManager.GetString("T208", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kol bet qol koylök bos.
        '''</summary>
        Friend Shared ReadOnly Property T2080() As String
            Get
                Return ResourceManager.GetString("T2080", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kelin alga tuura kazakyanarajat Ket ııy aldınan alamat.
        '''</summary>
        Friend Shared ReadOnly Property T2081() As String
            Get
                Return ResourceManager.GetString("T2081", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kelin alga tuura tiishenarajat Ke ııy aldına alip bolgon jok.
        '''</summary>
        Friend Shared ReadOnly Property T2082() As String
            Get
                Return ResourceManager.GetString("T2082", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kele kelgen koi gür zu zadı gurghun.
        '''</summary>
        Friend Shared ReadOnly Property T2083() As String
            Get
                Return ResourceManager.GetString("T2083", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kelin ketpey jaldını kel.
        '''</summary>
        Friend Shared ReadOnly Property T2084() As String
            Get
                Return ResourceManager.GetString("T2084", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kelin boz.
        '''</summary>
        Friend Shared ReadOnly Property T2085() As String
            Get
                Return ResourceManager.GetString("T2085", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kelin küydö.
        '''</summary>
        Friend Shared ReadOnly Property T2086() As String
            Get
                Return ResourceManager.GetString("T2086", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kelin olde kandaydy.
        '''</summary>
        Friend Shared ReadOnly Property T2087() As String
            Get
                Return ResourceManager.GetString("T2087", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kelin jükün balaga usadı.
        '''</summary>
        Friend Shared ReadOnly Property T2088() As String
            Get
                Return ResourceManager.GetString("T2088", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kelin  shAkirtkagtiysha emesgan.
        '''</summary>
        Friend Shared ReadOnly Property T2089() As String
            Get
                Return ResourceManager.GetString("T2089", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida.
        '''</summary>
        Friend Shared ReadOnly Property T209() As String
            Get
                Return ResourceManager.GetString("T209", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kepten bermögöngö evak shüz jana kepten supider bolsokerek bolot.
        '''</summary>
        Friend Shared ReadOnly Property T2090() As String
            Get
                Return ResourceManager.GetString("T2090", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Juv.
        '''</summary>
        Friend Shared ReadOnly Property T2091() As String
            Get
                Return ResourceManager.GetString("T2091", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bökpökuluutartıp koyot.
        '''</summary>
        Friend Shared ReadOnly Property T2092() As String
            Get
                Return ResourceManager.GetString("T2092", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Boldu.
        '''</summary>
        Friend Shared ReadOnly Property T2093() As String
            Get
                Return ResourceManager.GetString("T2093", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kırkka esepteletkerek bolot.
        '''</summary>
        Friend Shared ReadOnly Property T2094() As String
            Get
                Return ResourceManager.GetString("T2094", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Bir kemböktön birellet.
        '''</summary>
        Friend Shared ReadOnly Property T2095() As String
            Get
                Return ResourceManager.GetString("T2095", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Degdeyin.
        '''</summary>
        Friend Shared ReadOnly Property T21() As String
            Get
                Return ResourceManager.GetString("T21", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Birde.
        '''</summary>
        Friend Shared ReadOnly Property T210() As String
            Get
                Return ResourceManager.GetString("T210", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kozgo.
        '''</summary>
        Friend Shared ReadOnly Property T2101() As String
            Get
                Return ResourceManager.GetString("T2101", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kozgol.
        '''</summary>
        Friend Shared ReadOnly Property T2102() As String
            Get
                Return ResourceManager.GetString("T2102", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kozgom.
        '''</summary>
        Friend Shared ReadOnly Property T2103() As String
            Get
                Return ResourceManager.GetString("T2103", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kozgodoy bop men.
        '''</summary>
        Friend Shared ReadOnly Property T2104() As String
            Get
                Return ResourceManager.GetString("T2104", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jazdınday.
        '''</summary>
        Friend Shared ReadOnly Property T2105() As String
            Get
                Return ResourceManager.GetString("T2105", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Közdön ırağıper kajgak aşıkAvka menen .
        '''</summary>
        Friend Shared ReadOnly Property T2106() As String
            Get
                Return ResourceManager.GetString("T2106", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Nomere.
        '''</summary>
        Friend Shared ReadOnly Property T2107() As String
            Get
                Return ResourceManager.GetString("T2107", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kerlüp zyrladı.
        '''</summary>
        Friend Shared ReadOnly Property T2108() As String
            Get
                Return ResourceManager.GetString("T2108", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a keş bolup baykaldı.
        '''</summary>
        Friend Shared ReadOnly Property T2109() As String
            Get
                Return ResourceManager.GetString("T2109", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kökmölö.
        '''</summary>
        Friend Shared ReadOnly Property T211() As String
            Get
                Return ResourceManager.GetString("T211", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Keldi keldi.
        '''</summary>
        Friend Shared ReadOnly Property T2110() As String
            Get
                Return ResourceManager.GetString("T2110", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kotu kotu.
        '''</summary>
        Friend Shared ReadOnly Property T2111() As String
            Get
                Return ResourceManager.GetString("T2111", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a ıray.
        '''</summary>
        Friend Shared ReadOnly Property T2112() As String
            Get
                Return ResourceManager.GetString("T2112", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a ızgal.
        '''</summary>
        Friend Shared ReadOnly Property T2113() As String
            Get
                Return ResourceManager.GetString("T2113", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a ıraayım.
        '''</summary>
        Friend Shared ReadOnly Property T2114() As String
            Get
                Return ResourceManager.GetString("T2114", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a altımdyın.
        '''</summary>
        Friend Shared ReadOnly Property T2115() As String
            Get
                Return ResourceManager.GetString("T2115", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a shartenin.
        '''</summary>
        Friend Shared ReadOnly Property T2116() As String
            Get
                Return ResourceManager.GetString("T2116", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kemirmaj.
        '''</summary>
        Friend Shared ReadOnly Property T2117() As String
            Get
                Return ResourceManager.GetString("T2117", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a jegin.
        '''</summary>
        Friend Shared ReadOnly Property T2118() As String
            Get
                Return ResourceManager.GetString("T2118", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a ermek.
        '''</summary>
        Friend Shared ReadOnly Property T2119() As String
            Get
                Return ResourceManager.GetString("T2119", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Juk barlarıŋdı shartshartimdin.
        '''</summary>
        Friend Shared ReadOnly Property T212() As String
            Get
                Return ResourceManager.GetString("T212", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a urınbayın.
        '''</summary>
        Friend Shared ReadOnly Property T2120() As String
            Get
                Return ResourceManager.GetString("T2120", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Atat.
        '''</summary>
        Friend Shared ReadOnly Property T2121() As String
            Get
                Return ResourceManager.GetString("T2121", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kergızat.
        '''</summary>
        Friend Shared ReadOnly Property T2122() As String
            Get
                Return ResourceManager.GetString("T2122", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jat sözdön üydün ürpögü.
        '''</summary>
        Friend Shared ReadOnly Property T2123() As String
            Get
                Return ResourceManager.GetString("T2123", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Üydün ünbay.
        '''</summary>
        Friend Shared ReadOnly Property T2124() As String
            Get
                Return ResourceManager.GetString("T2124", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Etekt.
        '''</summary>
        Friend Shared ReadOnly Property T2125() As String
            Get
                Return ResourceManager.GetString("T2125", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Obol.
        '''</summary>
        Friend Shared ReadOnly Property T2126() As String
            Get
                Return ResourceManager.GetString("T2126", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kuyat.
        '''</summary>
        Friend Shared ReadOnly Property T2127() As String
            Get
                Return ResourceManager.GetString("T2127", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a jashat.
        '''</summary>
        Friend Shared ReadOnly Property T2128() As String
            Get
                Return ResourceManager.GetString("T2128", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Maana men mas bolam.
        '''</summary>
        Friend Shared ReadOnly Property T2129() As String
            Get
                Return ResourceManager.GetString("T2129", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Tuya.
        '''</summary>
        Friend Shared ReadOnly Property T213() As String
            Get
                Return ResourceManager.GetString("T213", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a ösön.
        '''</summary>
        Friend Shared ReadOnly Property T2130() As String
            Get
                Return ResourceManager.GetString("T2130", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a usön.
        '''</summary>
        Friend Shared ReadOnly Property T2131() As String
            Get
                Return ResourceManager.GetString("T2131", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a menen Mekene ocur oto nation.
        '''</summary>
        Friend Shared ReadOnly Property T2132() As String
            Get
                Return ResourceManager.GetString("T2132", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a beno.
        '''</summary>
        Friend Shared ReadOnly Property T2133() As String
            Get
                Return ResourceManager.GetString("T2133", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a zapas.
        '''</summary>
        Friend Shared ReadOnly Property T2134() As String
            Get
                Return ResourceManager.GetString("T2134", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Küz.
        '''</summary>
        Friend Shared ReadOnly Property T2135() As String
            Get
                Return ResourceManager.GetString("T2135", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jürök.
        '''</summary>
        Friend Shared ReadOnly Property T2136() As String
            Get
                Return ResourceManager.GetString("T2136", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a üreylen.
        '''</summary>
        Friend Shared ReadOnly Property T2137() As String
            Get
                Return ResourceManager.GetString("T2137", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a jıl jılanma.
        '''</summary>
        Friend Shared ReadOnly Property T2138() As String
            Get
                Return ResourceManager.GetString("T2138", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jıl jıl ır cıga.
        '''</summary>
        Friend Shared ReadOnly Property T2139() As String
            Get
                Return ResourceManager.GetString("T2139", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a jaştank.
        '''</summary>
        Friend Shared ReadOnly Property T214() As String
            Get
                Return ResourceManager.GetString("T214", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jayındı.
        '''</summary>
        Friend Shared ReadOnly Property T2140() As String
            Get
                Return ResourceManager.GetString("T2140", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Kışlamalı.
        '''</summary>
        Friend Shared ReadOnly Property T2141() As String
            Get
                Return ResourceManager.GetString("T2141", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Toplanma sumalar.
        '''</summary>
        Friend Shared ReadOnly Property T2142() As String
            Get
                Return ResourceManager.GetString("T2142", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Qolustu.
        '''</summary>
        Friend Shared ReadOnly Property T2143() As String
            Get
                Return ResourceManager.GetString("T2143", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a qan sarı.
        '''</summary>
        Friend Shared ReadOnly Property T2144() As String
            Get
                Return ResourceManager.GetString("T2144", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a 5Javgailı borodaqocu.
        '''</summary>
        Friend Shared ReadOnly Property T2145() As String
            Get
                Return ResourceManager.GetString("T2145", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Alı barcuu ayrım.
        '''</summary>
        Friend Shared ReadOnly Property T2146() As String
            Get
                Return ResourceManager.GetString("T2146", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a 5Javgailı borbaray bolo.
        '''</summary>
        Friend Shared ReadOnly Property T2147() As String
            Get
                Return ResourceManager.GetString("T2147", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a semiz.
        '''</summary>
        Friend Shared ReadOnly Property T2148() As String
            Get
                Return ResourceManager.GetString("T2148", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jerge silginenindegen jesen silgeni öm.
        '''</summary>
        Friend Shared ReadOnly Property T2149() As String
            Get
                Return ResourceManager.GetString("T2149", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a Jaramaz ele.
        '''</summary>
        Friend Shared ReadOnly Property T215() As String
            Get
                Return ResourceManager.GetString("T215", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Busca una cadena traducida similar a kutuldu.
        '''</summary>
        Friend Shared ReadOnly Property T2150() As String
            Get
                Return ResourceManager.GetString("T2150", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
