Namespace My.Resources

    Partial Friend Class ResIdioma

        Friend Shared ReadOnly Property T484() As String
            Get
                Return ResourceManager.GetString("T484", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4840() As String
            Get
                Return ResourceManager.GetString("T4840", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4841() As String
            Get
                Return ResourceManager.GetString("T4841", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4842() As String
            Get
                Return ResourceManager.GetString("T4842", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4843() As String
            Get
                Return ResourceManager.GetString("T4843", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4844() As String
            Get
                Return ResourceManager.GetString("T4844", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4845() As String
            Get
                Return ResourceManager.GetString("T4845", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4846() As String
            Get
                Return ResourceManager.GetString("T4846", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4847() As String
            Get
                Return ResourceManager.GetString("T4847", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4848() As String
            Get
                Return ResourceManager.GetString("T4848", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4849() As String
            Get
                Return ResourceManager.GetString("T4849", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T485() As String
            Get
                Return ResourceManager.GetString("T485", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4850() As String
            Get
                Return ResourceManager.GetString("T4850", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4851() As String
            Get
                Return ResourceManager.GetString("T4851", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4852() As String
            Get
                Return ResourceManager.GetString("T4852", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4853() As String
            Get
                Return ResourceManager.GetString("T4853", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4854() As String
            Get
                Return ResourceManager.GetString("T4854", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4855() As String
            Get
                Return ResourceManager.GetString("T4855", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4856() As String
            Get
                Return ResourceManager.GetString("T4856", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4857() As String
            Get
                Return ResourceManager.GetString("T4857", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4858() As String
            Get
                Return ResourceManager.GetString("T4858", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4859() As String
            Get
                Return ResourceManager.GetString("T4859", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T486() As String
            Get
                Return ResourceManager.GetString("T486", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4860() As String
            Get
                Return ResourceManager.GetString("T4860", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4861() As String
            Get
                Return ResourceManager.GetString("T4861", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4862() As String
            Get
                Return ResourceManager.GetString("T4862", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4863() As String
            Get
                Return ResourceManager.GetString("T4863", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4864() As String
            Get
                Return ResourceManager.GetString("T4864", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4865() As String
            Get
                Return ResourceManager.GetString("T4865", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4866() As String
            Get
                Return ResourceManager.GetString("T4866", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4867() As String
            Get
                Return ResourceManager.GetString("T4867", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4868() As String
            Get
                Return ResourceManager.GetString("T4868", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4869() As String
            Get
                Return ResourceManager.GetString("T4869", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T487() As String
            Get
                Return ResourceManager.GetString("T487", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4870() As String
            Get
                Return ResourceManager.GetString("T4870", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4871() As String
            Get
                Return ResourceManager.GetString("T4871", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4872() As String
            Get
                Return ResourceManager.GetString("T4872", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4873() As String
            Get
                Return ResourceManager.GetString("T4873", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4874() As String
            Get
                Return ResourceManager.GetString("T4874", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4875() As String
            Get
                Return ResourceManager.GetString("T4875", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4876() As String
            Get
                Return ResourceManager.GetString("T4876", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4877() As String
            Get
                Return ResourceManager.GetString("T4877", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4878() As String
            Get
                Return ResourceManager.GetString("T4878", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4879() As String
            Get
                Return ResourceManager.GetString("T4879", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T488() As String
            Get
                Return ResourceManager.GetString("T488", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4880() As String
            Get
                Return ResourceManager.GetString("T4880", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4881() As String
            Get
                Return ResourceManager.GetString("T4881", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4882() As String
            Get
                Return ResourceManager.GetString("T4882", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4883() As String
            Get
                Return ResourceManager.GetString("T4883", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4884() As String
            Get
                Return ResourceManager.GetString("T4884", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4885() As String
            Get
                Return ResourceManager.GetString("T4885", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4886() As String
            Get
                Return ResourceManager.GetString("T4886", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4887() As String
            Get
                Return ResourceManager.GetString("T4887", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4888() As String
            Get
                Return ResourceManager.GetString("T4888", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4889() As String
            Get
                Return ResourceManager.GetString("T4889", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T489() As String
            Get
                Return ResourceManager.GetString("T489", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4890() As String
            Get
                Return ResourceManager.GetString("T4890", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4891() As String
            Get
                Return ResourceManager.GetString("T4891", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4892() As String
            Get
                Return ResourceManager.GetString("T4892", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4893() As String
            Get
                Return ResourceManager.GetString("T4893", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4894() As String
            Get
                Return ResourceManager.GetString("T4894", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4895() As String
            Get
                Return ResourceManager.GetString("T4895", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4896() As String
            Get
                Return ResourceManager.GetString("T4896", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4897() As String
            Get
                Return ResourceManager.GetString("T4897", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4898() As String
            Get
                Return ResourceManager.GetString("T4898", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4899() As String
            Get
                Return ResourceManager.GetString("T4899", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T49() As String
            Get
                Return ResourceManager.GetString("T49", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T490() As String
            Get
                Return ResourceManager.GetString("T490", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4900() As String
            Get
                Return ResourceManager.GetString("T4900", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4901() As String
            Get
                Return ResourceManager.GetString("T4901", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4902() As String
            Get
                Return ResourceManager.GetString("T4902", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4903() As String
            Get
                Return ResourceManager.GetString("T4903", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4904() As String
            Get
                Return ResourceManager.GetString("T4904", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4905() As String
            Get
                Return ResourceManager.GetString("T4905", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4906() As String
            Get
                Return ResourceManager.GetString("T4906", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4907() As String
            Get
                Return ResourceManager.GetString("T4907", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4908() As String
            Get
                Return ResourceManager.GetString("T4908", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4909() As String
            Get
                Return ResourceManager.GetString("T4909", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T491() As String
            Get
                Return ResourceManager.GetString("T491", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4910() As String
            Get
                Return ResourceManager.GetString("T4910", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4911() As String
            Get
                Return ResourceManager.GetString("T4911", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4912() As String
            Get
                Return ResourceManager.GetString("T4912", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4913() As String
            Get
                Return ResourceManager.GetString("T4913", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4914() As String
            Get
                Return ResourceManager.GetString("T4914", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4915() As String
            Get
                Return ResourceManager.GetString("T4915", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4916() As String
            Get
                Return ResourceManager.GetString("T4916", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4917() As String
            Get
                Return ResourceManager.GetString("T4917", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4918() As String
            Get
                Return ResourceManager.GetString("T4918", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4919() As String
            Get
                Return ResourceManager.GetString("T4919", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T492() As String
            Get
                Return ResourceManager.GetString("T492", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4920() As String
            Get
                Return ResourceManager.GetString("T4920", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4921() As String
            Get
                Return ResourceManager.GetString("T4921", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4922() As String
            Get
                Return ResourceManager.GetString("T4922", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4923() As String
            Get
                Return ResourceManager.GetString("T4923", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4924() As String
            Get
                Return ResourceManager.GetString("T4924", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4925() As String
            Get
                Return ResourceManager.GetString("T4925", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4926() As String
            Get
                Return ResourceManager.GetString("T4926", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4927() As String
            Get
                Return ResourceManager.GetString("T4927", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4928() As String
            Get
                Return ResourceManager.GetString("T4928", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4929() As String
            Get
                Return ResourceManager.GetString("T4929", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T493() As String
            Get
                Return ResourceManager.GetString("T493", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4930() As String
            Get
                Return ResourceManager.GetString("T4930", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4931() As String
            Get
                Return ResourceManager.GetString("T4931", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4932() As String
            Get
                Return ResourceManager.GetString("T4932", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4933() As String
            Get
                Return ResourceManager.GetString("T4933", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4934() As String
            Get
                Return ResourceManager.GetString("T4934", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4935() As String
            Get
                Return ResourceManager.GetString("T4935", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4936() As String
            Get
                Return ResourceManager.GetString("T4936", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4937() As String
            Get
                Return ResourceManager.GetString("T4937", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4938() As String
            Get
                Return ResourceManager.GetString("T4938", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4939() As String
            Get
                Return ResourceManager.GetString("T4939", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T494() As String
            Get
                Return ResourceManager.GetString("T494", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4940() As String
            Get
                Return ResourceManager.GetString("T4940", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4941() As String
            Get
                Return ResourceManager.GetString("T4941", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4942() As String
            Get
                Return ResourceManager.GetString("T4942", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4943() As String
            Get
                Return ResourceManager.GetString("T4943", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4944() As String
            Get
                Return ResourceManager.GetString("T4944", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4945() As String
            Get
                Return ResourceManager.GetString("T4945", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4946() As String
            Get
                Return ResourceManager.GetString("T4946", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4947() As String
            Get
                Return ResourceManager.GetString("T4947", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4948() As String
            Get
                Return ResourceManager.GetString("T4948", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4949() As String
            Get
                Return ResourceManager.GetString("T4949", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T495() As String
            Get
                Return ResourceManager.GetString("T495", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4950() As String
            Get
                Return ResourceManager.GetString("T4950", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4951() As String
            Get
                Return ResourceManager.GetString("T4951", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4952() As String
            Get
                Return ResourceManager.GetString("T4952", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4953() As String
            Get
                Return ResourceManager.GetString("T4953", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4954() As String
            Get
                Return ResourceManager.GetString("T4954", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4955() As String
            Get
                Return ResourceManager.GetString("T4955", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4956() As String
            Get
                Return ResourceManager.GetString("T4956", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4957() As String
            Get
                Return ResourceManager.GetString("T4957", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4958() As String
            Get
                Return ResourceManager.GetString("T4958", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4959() As String
            Get
                Return ResourceManager.GetString("T4959", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T496() As String
            Get
                Return ResourceManager.GetString("T496", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4960() As String
            Get
                Return ResourceManager.GetString("T4960", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4961() As String
            Get
                Return ResourceManager.GetString("T4961", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4962() As String
            Get
                Return ResourceManager.GetString("T4962", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4963() As String
            Get
                Return ResourceManager.GetString("T4963", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4964() As String
            Get
                Return ResourceManager.GetString("T4964", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4965() As String
            Get
                Return ResourceManager.GetString("T4965", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4966() As String
            Get
                Return ResourceManager.GetString("T4966", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4968() As String
            Get
                Return ResourceManager.GetString("T4968", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4969() As String
            Get
                Return ResourceManager.GetString("T4969", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T497() As String
            Get
                Return ResourceManager.GetString("T497", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4970() As String
            Get
                Return ResourceManager.GetString("T4970", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4971() As String
            Get
                Return ResourceManager.GetString("T4971", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4972() As String
            Get
                Return ResourceManager.GetString("T4972", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4973() As String
            Get
                Return ResourceManager.GetString("T4973", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4974() As String
            Get
                Return ResourceManager.GetString("T4974", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4975() As String
            Get
                Return ResourceManager.GetString("T4975", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4976() As String
            Get
                Return ResourceManager.GetString("T4976", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4977() As String
            Get
                Return ResourceManager.GetString("T4977", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4978() As String
            Get
                Return ResourceManager.GetString("T4978", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4979() As String
            Get
                Return ResourceManager.GetString("T4979", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T498() As String
            Get
                Return ResourceManager.GetString("T498", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4980() As String
            Get
                Return ResourceManager.GetString("T4980", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4981() As String
            Get
                Return ResourceManager.GetString("T4981", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4982() As String
            Get
                Return ResourceManager.GetString("T4982", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4983() As String
            Get
                Return ResourceManager.GetString("T4983", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4984() As String
            Get
                Return ResourceManager.GetString("T4984", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4985() As String
            Get
                Return ResourceManager.GetString("T4985", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4986() As String
            Get
                Return ResourceManager.GetString("T4986", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4987() As String
            Get
                Return ResourceManager.GetString("T4987", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4988() As String
            Get
                Return ResourceManager.GetString("T4988", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4989() As String
            Get
                Return ResourceManager.GetString("T4989", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T499() As String
            Get
                Return ResourceManager.GetString("T499", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4990() As String
            Get
                Return ResourceManager.GetString("T4990", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4991() As String
            Get
                Return ResourceManager.GetString("T4991", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4992() As String
            Get
                Return ResourceManager.GetString("T4992", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4993() As String
            Get
                Return ResourceManager.GetString("T4993", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4994() As String
            Get
                Return ResourceManager.GetString("T4994", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4995() As String
            Get
                Return ResourceManager.GetString("T4995", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4996() As String
            Get
                Return ResourceManager.GetString("T4996", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4997() As String
            Get
                Return ResourceManager.GetString("T4997", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4998() As String
            Get
                Return ResourceManager.GetString("T4998", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T4999() As String
            Get
                Return ResourceManager.GetString("T4999", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5() As String
            Get
                Return ResourceManager.GetString("T5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T50() As String
            Get
                Return ResourceManager.GetString("T50", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T500() As String
            Get
                Return ResourceManager.GetString("T500", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5000() As String
            Get
                Return ResourceManager.GetString("T5000", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5001() As String
            Get
                Return ResourceManager.GetString("T5001", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5002() As String
            Get
                Return ResourceManager.GetString("T5002", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5003() As String
            Get
                Return ResourceManager.GetString("T5003", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5004() As String
            Get
                Return ResourceManager.GetString("T5004", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5005() As String
            Get
                Return ResourceManager.GetString("T5005", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5006() As String
            Get
                Return ResourceManager.GetString("T5006", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5008() As String
            Get
                Return ResourceManager.GetString("T5008", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5009() As String
            Get
                Return ResourceManager.GetString("T5009", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T501() As String
            Get
                Return ResourceManager.GetString("T501", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5010() As String
            Get
                Return ResourceManager.GetString("T5010", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5012() As String
            Get
                Return ResourceManager.GetString("T5012", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5013() As String
            Get
                Return ResourceManager.GetString("T5013", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5014() As String
            Get
                Return ResourceManager.GetString("T5014", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5015() As String
            Get
                Return ResourceManager.GetString("T5015", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5016() As String
            Get
                Return ResourceManager.GetString("T5016", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5017() As String
            Get
                Return ResourceManager.GetString("T5017", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T502() As String
            Get
                Return ResourceManager.GetString("T502", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5027() As String
            Get
                Return ResourceManager.GetString("T5027", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T503() As String
            Get
                Return ResourceManager.GetString("T503", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5030() As String
            Get
                Return ResourceManager.GetString("T5030", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5032() As String
            Get
                Return ResourceManager.GetString("T5032", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5033() As String
            Get
                Return ResourceManager.GetString("T5033", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5034() As String
            Get
                Return ResourceManager.GetString("T5034", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5035() As String
            Get
                Return ResourceManager.GetString("T5035", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5036() As String
            Get
                Return ResourceManager.GetString("T5036", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5037() As String
            Get
                Return ResourceManager.GetString("T5037", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5038() As String
            Get
                Return ResourceManager.GetString("T5038", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5039() As String
            Get
                Return ResourceManager.GetString("T5039", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T504() As String
            Get
                Return ResourceManager.GetString("T504", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5040() As String
            Get
                Return ResourceManager.GetString("T5040", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5041() As String
            Get
                Return ResourceManager.GetString("T5041", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5042() As String
            Get
                Return ResourceManager.GetString("T5042", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5043() As String
            Get
                Return ResourceManager.GetString("T5043", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5044() As String
            Get
                Return ResourceManager.GetString("T5044", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5045() As String
            Get
                Return ResourceManager.GetString("T5045", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5046() As String
            Get
                Return ResourceManager.GetString("T5046", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5047() As String
            Get
                Return ResourceManager.GetString("T5047", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5048() As String
            Get
                Return ResourceManager.GetString("T5048", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5049() As String
            Get
                Return ResourceManager.GetString("T5049", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T505() As String
            Get
                Return ResourceManager.GetString("T505", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5050() As String
            Get
                Return ResourceManager.GetString("T5050", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5051() As String
            Get
                Return ResourceManager.GetString("T5051", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5052() As String
            Get
                Return ResourceManager.GetString("T5052", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5053() As String
            Get
                Return ResourceManager.GetString("T5053", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5054() As String
            Get
                Return ResourceManager.GetString("T5054", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5055() As String
            Get
                Return ResourceManager.GetString("T5055", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5056() As String
            Get
                Return ResourceManager.GetString("T5056", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5057() As String
            Get
                Return ResourceManager.GetString("T5057", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5058() As String
            Get
                Return ResourceManager.GetString("T5058", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5059() As String
            Get
                Return ResourceManager.GetString("T5059", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T506() As String
            Get
                Return ResourceManager.GetString("T506", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5060() As String
            Get
                Return ResourceManager.GetString("T5060", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5061() As String
            Get
                Return ResourceManager.GetString("T5061", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5062() As String
            Get
                Return ResourceManager.GetString("T5062", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5063() As String
            Get
                Return ResourceManager.GetString("T5063", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5064() As String
            Get
                Return ResourceManager.GetString("T5064", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5065() As String
            Get
                Return ResourceManager.GetString("T5065", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5066() As String
            Get
                Return ResourceManager.GetString("T5066", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5067() As String
            Get
                Return ResourceManager.GetString("T5067", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5068() As String
            Get
                Return ResourceManager.GetString("T5068", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5069() As String
            Get
                Return ResourceManager.GetString("T5069", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T507() As String
            Get
                Return ResourceManager.GetString("T507", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5070() As String
            Get
                Return ResourceManager.GetString("T5070", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5071() As String
            Get
                Return ResourceManager.GetString("T5071", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5072() As String
            Get
                Return ResourceManager.GetString("T5072", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5073() As String
            Get
                Return ResourceManager.GetString("T5073", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5074() As String
            Get
                Return ResourceManager.GetString("T5074", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5075() As String
            Get
                Return ResourceManager.GetString("T5075", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5076() As String
            Get
                Return ResourceManager.GetString("T5076", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5077() As String
            Get
                Return ResourceManager.GetString("T5077", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5078() As String
            Get
                Return ResourceManager.GetString("T5078", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5079() As String
            Get
                Return ResourceManager.GetString("T5079", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T508() As String
            Get
                Return ResourceManager.GetString("T508", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5080() As String
            Get
                Return ResourceManager.GetString("T5080", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5081() As String
            Get
                Return ResourceManager.GetString("T5081", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5082() As String
            Get
                Return ResourceManager.GetString("T5082", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5083() As String
            Get
                Return ResourceManager.GetString("T5083", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5084() As String
            Get
                Return ResourceManager.GetString("T5084", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5085() As String
            Get
                Return ResourceManager.GetString("T5085", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5086() As String
            Get
                Return ResourceManager.GetString("T5086", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5087() As String
            Get
                Return ResourceManager.GetString("T5087", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5088() As String
            Get
                Return ResourceManager.GetString("T5088", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5089() As String
            Get
                Return ResourceManager.GetString("T5089", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T509() As String
            Get
                Return ResourceManager.GetString("T509", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5090() As String
            Get
                Return ResourceManager.GetString("T5090", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5091() As String
            Get
                Return ResourceManager.GetString("T5091", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5092() As String
            Get
                Return ResourceManager.GetString("T5092", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5093() As String
            Get
                Return ResourceManager.GetString("T5093", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5094() As String
            Get
                Return ResourceManager.GetString("T5094", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5095() As String
            Get
                Return ResourceManager.GetString("T5095", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5096() As String
            Get
                Return ResourceManager.GetString("T5096", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5097() As String
            Get
                Return ResourceManager.GetString("T5097", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5098() As String
            Get
                Return ResourceManager.GetString("T5098", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5099() As String
            Get
                Return ResourceManager.GetString("T5099", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T51() As String
            Get
                Return ResourceManager.GetString("T51", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5100() As String
            Get
                Return ResourceManager.GetString("T5100", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5101() As String
            Get
                Return ResourceManager.GetString("T5101", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5102() As String
            Get
                Return ResourceManager.GetString("T5102", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5103() As String
            Get
                Return ResourceManager.GetString("T5103", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5104() As String
            Get
                Return ResourceManager.GetString("T5104", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5105() As String
            Get
                Return ResourceManager.GetString("T5105", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5106() As String
            Get
                Return ResourceManager.GetString("T5106", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5107() As String
            Get
                Return ResourceManager.GetString("T5107", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5108() As String
            Get
                Return ResourceManager.GetString("T5108", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5109() As String
            Get
                Return ResourceManager.GetString("T5109", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T511() As String
            Get
                Return ResourceManager.GetString("T511", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property T5110() As String
            Get
                Return ResourceManager.GetString("T5110", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
