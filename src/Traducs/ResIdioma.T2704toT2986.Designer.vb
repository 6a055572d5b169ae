Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T2704() As String
            Get
                Return ResourceManager.GetString("T2704", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2705() As String
            Get
                Return ResourceManager.GetString("T2705", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2706() As String
            Get
                Return ResourceManager.GetString("T2706", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2707() As String
            Get
                Return ResourceManager.GetString("T2707", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2708() As String
            Get
                Return ResourceManager.GetString("T2708", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2709() As String
            Get
                Return ResourceManager.GetString("T2709", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T271() As String
            Get
                Return ResourceManager.GetString("T271", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2710() As String
            Get
                Return ResourceManager.GetString("T2710", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2711() As String
            Get
                Return ResourceManager.GetString("T2711", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2712() As String
            Get
                Return ResourceManager.GetString("T2712", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2713() As String
            Get
                Return ResourceManager.GetString("T2713", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2714() As String
            Get
                Return ResourceManager.GetString("T2714", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2715() As String
            Get
                Return ResourceManager.GetString("T2715", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2716() As String
            Get
                Return ResourceManager.GetString("T2716", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2717() As String
            Get
                Return ResourceManager.GetString("T2717", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2718() As String
            Get
                Return ResourceManager.GetString("T2718", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2719() As String
            Get
                Return ResourceManager.GetString("T2719", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T272() As String
            Get
                Return ResourceManager.GetString("T272", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2720() As String
            Get
                Return ResourceManager.GetString("T2720", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2721() As String
            Get
                Return ResourceManager.GetString("T2721", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2722() As String
            Get
                Return ResourceManager.GetString("T2722", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2723() As String
            Get
                Return ResourceManager.GetString("T2723", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2724() As String
            Get
                Return ResourceManager.GetString("T2724", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2725() As String
            Get
                Return ResourceManager.GetString("T2725", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2726() As String
            Get
                Return ResourceManager.GetString("T2726", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2727() As String
            Get
                Return ResourceManager.GetString("T2727", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2728() As String
            Get
                Return ResourceManager.GetString("T2728", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2729() As String
            Get
                Return ResourceManager.GetString("T2729", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T273() As String
            Get
                Return ResourceManager.GetString("T273", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2730() As String
            Get
                Return ResourceManager.GetString("T2730", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2731() As String
            Get
                Return ResourceManager.GetString("T2731", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2732() As String
            Get
                Return ResourceManager.GetString("T2732", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2733() As String
            Get
                Return ResourceManager.GetString("T2733", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2734() As String
            Get
                Return ResourceManager.GetString("T2734", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2735() As String
            Get
                Return ResourceManager.GetString("T2735", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2736() As String
            Get
                Return ResourceManager.GetString("T2736", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2739() As String
            Get
                Return ResourceManager.GetString("T2739", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T274() As String
            Get
                Return ResourceManager.GetString("T274", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2740() As String
            Get
                Return ResourceManager.GetString("T2740", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2741() As String
            Get
                Return ResourceManager.GetString("T2741", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2742() As String
            Get
                Return ResourceManager.GetString("T2742", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2743() As String
            Get
                Return ResourceManager.GetString("T2743", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2744() As String
            Get
                Return ResourceManager.GetString("T2744", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2745() As String
            Get
                Return ResourceManager.GetString("T2745", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2747() As String
            Get
                Return ResourceManager.GetString("T2747", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2748() As String
            Get
                Return ResourceManager.GetString("T2748", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2749() As String
            Get
                Return ResourceManager.GetString("T2749", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T275() As String
            Get
                Return ResourceManager.GetString("T275", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2750() As String
            Get
                Return ResourceManager.GetString("T2750", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2751() As String
            Get
                Return ResourceManager.GetString("T2751", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2752() As String
            Get
                Return ResourceManager.GetString("T2752", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2753() As String
            Get
                Return ResourceManager.GetString("T2753", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2754() As String
            Get
                Return ResourceManager.GetString("T2754", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2755() As String
            Get
                Return ResourceManager.GetString("T2755", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2756() As String
            Get
                Return ResourceManager.GetString("T2756", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2759() As String
            Get
                Return ResourceManager.GetString("T2759", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T276() As String
            Get
                Return ResourceManager.GetString("T276", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2760() As String
            Get
                Return ResourceManager.GetString("T2760", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2761() As String
            Get
                Return ResourceManager.GetString("T2761", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2762() As String
            Get
                Return ResourceManager.GetString("T2762", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2763() As String
            Get
                Return ResourceManager.GetString("T2763", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2764() As String
            Get
                Return ResourceManager.GetString("T2764", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2765() As String
            Get
                Return ResourceManager.GetString("T2765", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2766() As String
            Get
                Return ResourceManager.GetString("T2766", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2767() As String
            Get
                Return ResourceManager.GetString("T2767", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2768() As String
            Get
                Return ResourceManager.GetString("T2768", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2769() As String
            Get
                Return ResourceManager.GetString("T2769", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T277() As String
            Get
                Return ResourceManager.GetString("T277", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2770() As String
            Get
                Return ResourceManager.GetString("T2770", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2771() As String
            Get
                Return ResourceManager.GetString("T2771", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2772() As String
            Get
                Return ResourceManager.GetString("T2772", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2773() As String
            Get
                Return ResourceManager.GetString("T2773", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2774() As String
            Get
                Return ResourceManager.GetString("T2774", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2775() As String
            Get
                Return ResourceManager.GetString("T2775", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2776() As String
            Get
                Return ResourceManager.GetString("T2776", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2777() As String
            Get
                Return ResourceManager.GetString("T2777", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2778() As String
            Get
                Return ResourceManager.GetString("T2778", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2779() As String
            Get
                Return ResourceManager.GetString("T2779", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T278() As String
            Get
                Return ResourceManager.GetString("T278", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2780() As String
            Get
                Return ResourceManager.GetString("T2780", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2781() As String
            Get
                Return ResourceManager.GetString("T2781", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2782() As String
            Get
                Return ResourceManager.GetString("T2782", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2783() As String
            Get
                Return ResourceManager.GetString("T2783", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2784() As String
            Get
                Return ResourceManager.GetString("T2784", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2785() As String
            Get
                Return ResourceManager.GetString("T2785", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2786() As String
            Get
                Return ResourceManager.GetString("T2786", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2787() As String
            Get
                Return ResourceManager.GetString("T2787", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2788() As String
            Get
                Return ResourceManager.GetString("T2788", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2789() As String
            Get
                Return ResourceManager.GetString("T2789", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2790() As String
            Get
                Return ResourceManager.GetString("T2790", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2791() As String
            Get
                Return ResourceManager.GetString("T2791", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2792() As String
            Get
                Return ResourceManager.GetString("T2792", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2793() As String
            Get
                Return ResourceManager.GetString("T2793", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2794() As String
            Get
                Return ResourceManager.GetString("T2794", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2795() As String
            Get
                Return ResourceManager.GetString("T2795", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2796() As String
            Get
                Return ResourceManager.GetString("T2796", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2797() As String
            Get
                Return ResourceManager.GetString("T2797", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2798() As String
            Get
                Return ResourceManager.GetString("T2798", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2799() As String
            Get
                Return ResourceManager.GetString("T2799", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T28() As String
            Get
                Return ResourceManager.GetString("T28", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2800() As String
            Get
                Return ResourceManager.GetString("T2800", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2801() As String
            Get
                Return ResourceManager.GetString("T2801", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2802() As String
            Get
                Return ResourceManager.GetString("T2802", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2803() As String
            Get
                Return ResourceManager.GetString("T2803", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2805() As String
            Get
                Return ResourceManager.GetString("T2805", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2806() As String
            Get
                Return ResourceManager.GetString("T2806", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2807() As String
            Get
                Return ResourceManager.GetString("T2807", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2808() As String
            Get
                Return ResourceManager.GetString("T2808", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2809() As String
            Get
                Return ResourceManager.GetString("T2809", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2810() As String
            Get
                Return ResourceManager.GetString("T2810", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2811() As String
            Get
                Return ResourceManager.GetString("T2811", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2812() As String
            Get
                Return ResourceManager.GetString("T2812", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2813() As String
            Get
                Return ResourceManager.GetString("T2813", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2814() As String
            Get
                Return ResourceManager.GetString("T2814", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2815() As String
            Get
                Return ResourceManager.GetString("T2815", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2816() As String
            Get
                Return ResourceManager.GetString("T2816", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2817() As String
            Get
                Return ResourceManager.GetString("T2817", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2818() As String
            Get
                Return ResourceManager.GetString("T2818", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2819() As String
            Get
                Return ResourceManager.GetString("T2819", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T282() As String
            Get
                Return ResourceManager.GetString("T282", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2821() As String
            Get
                Return ResourceManager.GetString("T2821", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2822() As String
            Get
                Return ResourceManager.GetString("T2822", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2823() As String
            Get
                Return ResourceManager.GetString("T2823", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2824() As String
            Get
                Return ResourceManager.GetString("T2824", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2825() As String
            Get
                Return ResourceManager.GetString("T2825", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2826() As String
            Get
                Return ResourceManager.GetString("T2826", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2827() As String
            Get
                Return ResourceManager.GetString("T2827", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2828() As String
            Get
                Return ResourceManager.GetString("T2828", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2829() As String
            Get
                Return ResourceManager.GetString("T2829", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2830() As String
            Get
                Return ResourceManager.GetString("T2830", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2831() As String
            Get
                Return ResourceManager.GetString("T2831", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2832() As String
            Get
                Return ResourceManager.GetString("T2832", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2833() As String
            Get
                Return ResourceManager.GetString("T2833", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2834() As String
            Get
                Return ResourceManager.GetString("T2834", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2835() As String
            Get
                Return ResourceManager.GetString("T2835", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2836() As String
            Get
                Return ResourceManager.GetString("T2836", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2837() As String
            Get
                Return ResourceManager.GetString("T2837", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2838() As String
            Get
                Return ResourceManager.GetString("T2838", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2839() As String
            Get
                Return ResourceManager.GetString("T2839", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2840() As String
            Get
                Return ResourceManager.GetString("T2840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2841() As String
            Get
                Return ResourceManager.GetString("T2841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2842() As String
            Get
                Return ResourceManager.GetString("T2842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2843() As String
            Get
                Return ResourceManager.GetString("T2843", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2844() As String
            Get
                Return ResourceManager.GetString("T2844", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2845() As String
            Get
                Return ResourceManager.GetString("T2845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2846() As String
            Get
                Return ResourceManager.GetString("T2846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2847() As String
            Get
                Return ResourceManager.GetString("T2847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2848() As String
            Get
                Return ResourceManager.GetString("T2848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2849() As String
            Get
                Return ResourceManager.GetString("T2849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2850() As String
            Get
                Return ResourceManager.GetString("T2850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2851() As String
            Get
                Return ResourceManager.GetString("T2851", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2852() As String
            Get
                Return ResourceManager.GetString("T2852", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2853() As String
            Get
                Return ResourceManager.GetString("T2853", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2854() As String
            Get
                Return ResourceManager.GetString("T2854", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2855() As String
            Get
                Return ResourceManager.GetString("T2855", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2856() As String
            Get
                Return ResourceManager.GetString("T2856", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2857() As String
            Get
                Return ResourceManager.GetString("T2857", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2858() As String
            Get
                Return ResourceManager.GetString("T2858", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2859() As String
            Get
                Return ResourceManager.GetString("T2859", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2860() As String
            Get
                Return ResourceManager.GetString("T2860", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2861() As String
            Get
                Return ResourceManager.GetString("T2861", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2862() As String
            Get
                Return ResourceManager.GetString("T2862", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2863() As String
            Get
                Return ResourceManager.GetString("T2863", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2864() As String
            Get
                Return ResourceManager.GetString("T2864", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2865() As String
            Get
                Return ResourceManager.GetString("T2865", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2866() As String
            Get
                Return ResourceManager.GetString("T2866", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2867() As String
            Get
                Return ResourceManager.GetString("T2867", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2868() As String
            Get
                Return ResourceManager.GetString("T2868", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2869() As String
            Get
                Return ResourceManager.GetString("T2869", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2870() As String
            Get
                Return ResourceManager.GetString("T2870", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2871() As String
            Get
                Return ResourceManager.GetString("T2871", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2872() As String
            Get
                Return ResourceManager.GetString("T2872", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2873() As String
            Get
                Return ResourceManager.GetString("T2873", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2874() As String
            Get
                Return ResourceManager.GetString("T2874", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2875() As String
            Get
                Return ResourceManager.GetString("T2875", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2876() As String
            Get
                Return ResourceManager.GetString("T2876", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2877() As String
            Get
                Return ResourceManager.GetString("T2877", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2878() As String
            Get
                Return ResourceManager.GetString("T2878", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2879() As String
            Get
                Return ResourceManager.GetString("T2879", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2881() As String
            Get
                Return ResourceManager.GetString("T2881", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2882() As String
            Get
                Return ResourceManager.GetString("T2882", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2883() As String
            Get
                Return ResourceManager.GetString("T2883", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2884() As String
            Get
                Return ResourceManager.GetString("T2884", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2885() As String
            Get
                Return ResourceManager.GetString("T2885", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2886() As String
            Get
                Return ResourceManager.GetString("T2886", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2887() As String
            Get
                Return ResourceManager.GetString("T2887", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2888() As String
            Get
                Return ResourceManager.GetString("T2888", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2889() As String
            Get
                Return ResourceManager.GetString("T2889", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2890() As String
            Get
                Return ResourceManager.GetString("T2890", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2891() As String
            Get
                Return ResourceManager.GetString("T2891", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2892() As String
            Get
                Return ResourceManager.GetString("T2892", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2893() As String
            Get
                Return ResourceManager.GetString("T2893", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2894() As String
            Get
                Return ResourceManager.GetString("T2894", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2895() As String
            Get
                Return ResourceManager.GetString("T2895", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2896() As String
            Get
                Return ResourceManager.GetString("T2896", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2897() As String
            Get
                Return ResourceManager.GetString("T2897", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2898() As String
            Get
                Return ResourceManager.GetString("T2898", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2899() As String
            Get
                Return ResourceManager.GetString("T2899", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T29() As String
            Get
                Return ResourceManager.GetString("T29", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2900() As String
            Get
                Return ResourceManager.GetString("T2900", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2901() As String
            Get
                Return ResourceManager.GetString("T2901", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2902() As String
            Get
                Return ResourceManager.GetString("T2902", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2903() As String
            Get
                Return ResourceManager.GetString("T2903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2904() As String
            Get
                Return ResourceManager.GetString("T2904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2905() As String
            Get
                Return ResourceManager.GetString("T2905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2906() As String
            Get
                Return ResourceManager.GetString("T2906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2907() As String
            Get
                Return ResourceManager.GetString("T2907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2908() As String
            Get
                Return ResourceManager.GetString("T2908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2909() As String
            Get
                Return ResourceManager.GetString("T2909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T291() As String
            Get
                Return ResourceManager.GetString("T291", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2910() As String
            Get
                Return ResourceManager.GetString("T2910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2911() As String
            Get
                Return ResourceManager.GetString("T2911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2912() As String
            Get
                Return ResourceManager.GetString("T2912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2913() As String
            Get
                Return ResourceManager.GetString("T2913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2914() As String
            Get
                Return ResourceManager.GetString("T2914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2915() As String
            Get
                Return ResourceManager.GetString("T2915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2916() As String
            Get
                Return ResourceManager.GetString("T2916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2917() As String
            Get
                Return ResourceManager.GetString("T2917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2918() As String
            Get
                Return ResourceManager.GetString("T2918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2919() As String
            Get
                Return ResourceManager.GetString("T2919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T292() As String
            Get
                Return ResourceManager.GetString("T292", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2920() As String
            Get
                Return ResourceManager.GetString("T2920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2921() As String
            Get
                Return ResourceManager.GetString("T2921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2922() As String
            Get
                Return ResourceManager.GetString("T2922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2923() As String
            Get
                Return ResourceManager.GetString("T2923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2924() As String
            Get
                Return ResourceManager.GetString("T2924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2925() As String
            Get
                Return ResourceManager.GetString("T2925", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2926() As String
            Get
                Return ResourceManager.GetString("T2926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2927() As String
            Get
                Return ResourceManager.GetString("T2927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2928() As String
            Get
                Return ResourceManager.GetString("T2928", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2929() As String
            Get
                Return ResourceManager.GetString("T2929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T293() As String
            Get
                Return ResourceManager.GetString("T293", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2930() As String
            Get
                Return ResourceManager.GetString("T2930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2931() As String
            Get
                Return ResourceManager.GetString("T2931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2932() As String
            Get
                Return ResourceManager.GetString("T2932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2933() As String
            Get
                Return ResourceManager.GetString("T2933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2934() As String
            Get
                Return ResourceManager.GetString("T2934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2935() As String
            Get
                Return ResourceManager.GetString("T2935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2936() As String
            Get
                Return ResourceManager.GetString("T2936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2937() As String
            Get
                Return ResourceManager.GetString("T2937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2938() As String
            Get
                Return ResourceManager.GetString("T2938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2939() As String
            Get
                Return ResourceManager.GetString("T2939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T294() As String
            Get
                Return ResourceManager.GetString("T294", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2942() As String
            Get
                Return ResourceManager.GetString("T2942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2943() As String
            Get
                Return ResourceManager.GetString("T2943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2944() As String
            Get
                Return ResourceManager.GetString("T2944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2945() As String
            Get
                Return ResourceManager.GetString("T2945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2946() As String
            Get
                Return ResourceManager.GetString("T2946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2947() As String
            Get
                Return ResourceManager.GetString("T2947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2949() As String
            Get
                Return ResourceManager.GetString("T2949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T295() As String
            Get
                Return ResourceManager.GetString("T295", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2950() As String
            Get
                Return ResourceManager.GetString("T2950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2951() As String
            Get
                Return ResourceManager.GetString("T2951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2952() As String
            Get
                Return ResourceManager.GetString("T2952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2953() As String
            Get
                Return ResourceManager.GetString("T2953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2954() As String
            Get
                Return ResourceManager.GetString("T2954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2955() As String
            Get
                Return ResourceManager.GetString("T2955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2956() As String
            Get
                Return ResourceManager.GetString("T2956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2957() As String
            Get
                Return ResourceManager.GetString("T2957", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2958() As String
            Get
                Return ResourceManager.GetString("T2958", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2959() As String
            Get
                Return ResourceManager.GetString("T2959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T296() As String
            Get
                Return ResourceManager.GetString("T296", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2960() As String
            Get
                Return ResourceManager.GetString("T2960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2961() As String
            Get
                Return ResourceManager.GetString("T2961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2962() As String
            Get
                Return ResourceManager.GetString("T2962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2963() As String
            Get
                Return ResourceManager.GetString("T2963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2964() As String
            Get
                Return ResourceManager.GetString("T2964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2965() As String
            Get
                Return ResourceManager.GetString("T2965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2966() As String
            Get
                Return ResourceManager.GetString("T2966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2967() As String
            Get
                Return ResourceManager.GetString("T2967", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2968() As String
            Get
                Return ResourceManager.GetString("T2968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2969() As String
            Get
                Return ResourceManager.GetString("T2969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T297() As String
            Get
                Return ResourceManager.GetString("T297", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2970() As String
            Get
                Return ResourceManager.GetString("T2970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2971() As String
            Get
                Return ResourceManager.GetString("T2971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2972() As String
            Get
                Return ResourceManager.GetString("T2972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2973() As String
            Get
                Return ResourceManager.GetString("T2973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2974() As String
            Get
                Return ResourceManager.GetString("T2974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2975() As String
            Get
                Return ResourceManager.GetString("T2975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2976() As String
            Get
                Return ResourceManager.GetString("T2976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2977() As String
            Get
                Return ResourceManager.GetString("T2977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T298() As String
            Get
                Return ResourceManager.GetString("T298", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2983() As String
            Get
                Return ResourceManager.GetString("T2983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2984() As String
            Get
                Return ResourceManager.GetString("T2984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2985() As String
            Get
                Return ResourceManager.GetString("T2985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T2986() As String
            Get
                Return ResourceManager.GetString("T2986", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
