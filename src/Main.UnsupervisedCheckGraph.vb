' Generates Python scikit-learn and matplotlib code, one snippet per button click, for clustering,
' metrics, model selection, tuning and graphing. Each Click handler sends its import lines to addl
' and its body lines to addc, in the order they should run. When okdetails is set, most handlers
' also emit the library signature inside a triple-quoted block, plus print statements that are
' already commented out. The generated code relies on names the user's script defines elsewhere,
' such as X_train, X_test, y_train, y_test, y_pred, SelectedModel, SelectedParameters and steps.
' The line and scatter handlers share figuresize, itemstxt, cols, legendtxt and limittxt, so these
' must be set before those buttons are used.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text written into the script after every series of the line and scatter graphs, so it
    ''' applies to all of them.
    ''' </summary>
    Private legendtxt As String
    ''' <summary>
    ''' Colour codes indexed by series number. The loops below start at 1, so cols(1) colours the
    ''' first series and cols(0) is never read here.
    ''' </summary>
    Private cols() As String
    ''' <summary>
    ''' Text emitted right after legendtxt, just before plt.show() in the line and scatter graphs.
    ''' </summary>
    Private limittxt As String

    ''' <summary>
    ''' Holds the number of series to draw. It is read with Val, so "3" and "3 items" both give 3,
    ''' while "" or "abc" give 0 and are rejected.
    ''' </summary>
    Friend WithEvents itemstxt As TextBox
    ''' <summary>
    ''' The style name typed or picked here is trimmed and inserted into plt.style.use by
    ''' addstylecmd.
    ''' </summary>
    Friend WithEvents stylecom As ComboBox
    ''' <summary>
    ''' Enabled only once stylecom has non-empty text; see stylecom_SelectedIndexChanged.
    ''' </summary>
    Friend WithEvents addstylecmd As Button


    ' models ======================================================================================

    ' clustring -----------------------------------------

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click

        ' Imports go to addl separately from the body lines sent to addc, so the import can sit
        ' apart from the model code.
        Call addl("from sklearn.cluster import DBSCAN")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying DBSCANModel Model ")
        ' The signature is wrapped in ''' so it becomes an unused Python string literal and has no
        ' effect when the script runs.
        If okdetails Then
            Call addc("")
            Call addc("'''")
            Call addc("sklearn.cluster.DBSCAN(eps=0.5, min_samples=5, metric='euclidean’, metric_params=None,")
            Call addc("                       algorithm='auto’, leaf_size=30, p=None, n_jobs=None)")
            Call addc("'''")
        End If
        Call addc("")
        ' The chosen values differ from the defaults shown above: eps 0.3 instead of 0.5 and
        ' min_samples 10 instead of 5. A point needs 10 neighbours within 0.3 to be a core point.
        Call addc("DBSCANModel = DBSCAN(metric='euclidean',eps=0.3,min_samples=10,algorithm='auto')#it can be ball_tree, kd_tree, brute")
        ' DBSCAN has no predict method, so each set is clustered by its own fit_predict call.
        ' Label numbers from the two runs are not tied to each other, and -1 marks noise points.
        Call addc("y_pred_train = DBSCANModel.fit_predict(X_train)")
        Call addc("y_pred_test = DBSCANModel.fit_predict(X_test)")
        If okdetails Then
            Call addc("")
            Call addc("#Calculating Details")
            ' The print lines are emitted already commented out, so the script stays quiet until
            ' the user removes the leading #.
            Call addc("#print('DBSCANModel labels are : ' ,DBSCANModel.labels_)")
            Call addc("#print('DBSCANModel Train data are : ' ,y_pred_train)")
            Call addc("#print('DBSCANModel Test data are : ' ,y_pred_test)")
            Call addc("#print('----------------------------------------------------')")
        End If

    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click

        Call addl("from sklearn.cluster import KMeans")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying KMeans Model ")
        If okdetails Then
            Call addc("")
            Call addc("'''")
            ' Kept inside the ''' block so it documents the defaults without running.
            Call addc("sklearn.cluster.KMeans(n_clusters=8, init='k-means++', n_init=10, max_iter=300, tol=0.0001,")
            Call addc("                       verbose=0, random_state=None, copy_x=True, algorithm='auto')")
            Call addc("'''")
        End If
        Call addc("")
        ' random_state=33 fixes the k-means++ seeding, so repeated runs give the same five
        ' centres.
        Call addc("KMeansModel = KMeans(n_clusters=5,init='k-means++', random_state=33,algorithm= 'auto') # algorithm can be full , elkan")
        ' Only the training data is fitted. The test set is scored and predicted against the
        ' centres learned here.
        Call addc("KMeansModel.fit(X_train)")
        If okdetails Then
            Call addc("")
            Call addc("#Calculating Details")
            ' In scikit-learn, KMeans.score is the negative inertia, so values closer to zero mean
            ' tighter clusters.
            Call addc("#print('KMeansModel Train Score is : ' , KMeansModel.score(X_train))")
            Call addc("#print('KMeansModel Test Score is : ' , KMeansModel.score(X_test))")
            Call addc("#print('KMeansModel centers are : ' , KMeansModel.cluster_centers_)")
            Call addc("#print('KMeansModel labels are : ' , KMeansModel.labels_)")
            Call addc("#print('KMeansModel inertia is : ' , KMeansModel.inertia_)")
            Call addc("#print('----------------------------------------------------')")
        End If
        Call addc("")
        Call addc("#Calculating Prediction")
        ' Each X_test row is assigned the index (0 to 4) of its nearest learned centre. This
        ' overwrites any y_pred produced by an earlier snippet.
        Call addc("y_pred = KMeansModel.predict(X_test)")
        ' This single-line If adds the preview only in detail mode. y_pred[:10] shows the first
        ' ten labels.
        If okdetails Then Call addc("#print('Predicted Value for KMeansModel is : ' , y_pred[:10])")

    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click

        Call addl("from sklearn.decomposition import PCA")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying PCA Model ")
        If okdetails Then
            Call addc("")
            Call addc("'''")
            Call addc("sklearn.decomposition.PCA(n_components=None, copy=True, whiten=False, svd_solver='auto', tol=0.0,")
            Call addc("                          iterated_power='auto', random_state=None)")
            Call addc("'''")
        End If
        Call addc("")
        ' n_components=3 keeps three components. For example, a 10-column X_train becomes an array
        ' with the same row count and 3 columns.
        Call addc("PCAModel = PCA(n_components=3, svd_solver='auto', random_state=33) # svd_solver can be full, arpack, randomized")
        ' Fitting on X_train alone means both sets below are projected onto the same
        ' training-derived axes.
        Call addc("PCAModel.fit(X_train)")
        If okdetails Then
            Call addc("")
            Call addc("#Calculating Details")
            Call addc("#print('PCAModel Train Score is : ' , PCAModel.score(X_train))")
            Call addc("#print('PCAModel No. of components is : ' , PCAModel.components_)")
            Call addc("#print('PCAModel Explained Variance is : ' , PCAModel.explained_variance_)")
            ' explained_variance_ratio_ gives each kept component's share of total variance. Its
            ' sum shows how much information the three components retain.
            Call addc("#print('PCAModel Explained Variance ratio is : ' , PCAModel.explained_variance_ratio_)")
            Call addc("#print('----------------------------------------------------')")
        End If
        Call addc("")
        Call addc("#Calculating Transformed Data")
        ' transform is used instead of fit_transform, so the test set is not refitted and the two
        ' outputs share one coordinate system.
        Call addc("X_train_PCA = PCAModel.transform(X_train)")
        Call addc("X_test_PCA = PCAModel.transform(X_test)")
        If okdetails Then Call addc("#print('X_train_PCA shape is : ' , X_train_PCA.shape)")

    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click

        ' Agglomerative clustering builds its tree from the data it is given and has no separate
        ' predict step.
        Call addl("from sklearn.cluster import AgglomerativeClustering")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying AggClustering Model ")
        If okdetails Then
            Call addc("")
            Call addc("'''")
            Call addc("sklearn.cluster.AgglomerativeClustering(n_clusters=2, affinity='euclidean', memory=None, connectivity=None,")
            Call addc("                                        compute_full_tree='auto', linkage='ward', pooling_func='deprecated')")
            Call addc("'''")
        End If
        Call addc("")
        ' In scikit-learn, linkage='ward' accepts only euclidean affinity, so the other linkages
        ' listed in the comment are the ones to combine with other metrics.
        Call addc("AggClusteringModel = AgglomerativeClustering(n_clusters=5,affinity='euclidean',linkage='ward') # linkage can be complete, average, single")
        ' As with DBSCAN, the train and test labels come from two separate fit_predict calls.
        Call addc("y_pred_train = AggClusteringModel.fit_predict(X_train)")
        Call addc("y_pred_test = AggClusteringModel.fit_predict(X_test)")
        If okdetails Then
            Call addc("")
            Call addc("#Calculating Details")
            Call addc("#print('AggClusteringModel Train data are : ' ,y_pred_train)")
            Call addc("#print('AggClusteringModel Test data are : ' ,y_pred_test)")
            Call addc("#print('----------------------------------------------------')")
        End If

    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click

        ' NearestNeighbors is unsupervised: it only indexes X_train and needs no y.
        Call addl("from sklearn.neighbors import NearestNeighbors")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying NearestNeighbors Model ")
        If okdetails Then
            Call addc("")
            Call addc("'''")
            Call addc("sklearn.neighbors.NearestNeighbors(n_neighbors=5, radius=1.0, algorithm='auto', leaf_size=30,")
            Call addc("                                   metric='minkowski', p=2, metric_params=None, n_jobs=None)")
            Call addc("'''")
        End If
        Call addc("")
        ' radius is used only by radius_neighbors. The kneighbors call below relies on
        ' n_neighbors=4.
        Call addc("NearestNeighborsModel = NearestNeighbors(n_neighbors=4,radius=1.0,algorithm='auto') # algorithm can be ball_tree, kd_tree, brute")
        Call addc("NearestNeighborsModel.fit(X_train)")
        Call addc("")
        Call addc("#Calculating Neighbors")
        ' Both arrays have one row per X_test row and four columns. indices are row positions in
        ' X_train, and distances are sorted from nearest outward.
        Call addc("distances, indices = NearestNeighborsModel.kneighbors(X_test)")
        If okdetails Then
            Call addc("")
            Call addc("#Calculating Details")
            Call addc("#print('NearestNeighborsModel Kneighbors are : ' , indices[:10])")
            Call addc("#print('NearestNeighborsModel Kneighbors distances are : ' , distances[:10])")
            Call addc("#print('----------------------------------------------------')")
        End If

    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click

        Call addl("from sklearn.cluster import MiniBatchKMeans")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying MiniBatchKMeans Model ")
        If okdetails Then
            Call addc("")
            Call addc("'''")
            Call addc("sklearn.cluster.MiniBatchKMeans(n_clusters=8, init='k-means++', max_iter=100, batch_size=100,")
            Call addc("                                verbose=0, compute_labels=True, random_state=None, tol=0.0,")
            Call addc("                                max_no_improvement=10, init_size=None, n_init=3, reassignment_ratio=0.01)")
            Call addc("'''")
        End If
        Call addc("")
        ' Each update step uses a random sample of 50 rows instead of the whole training set.
        ' random_state=33 makes that sampling repeatable.
        Call addc("MiniBatchKMeansModel = MiniBatchKMeans(n_clusters=5,batch_size=50,init='k-means++',random_state=33)")
        Call addc("MiniBatchKMeansModel.fit(X_train)")
        If okdetails Then
            Call addc("")
            Call addc("#Calculating Details")
            Call addc("#print('MiniBatchKMeansModel Train Score is : ' , MiniBatchKMeansModel.score(X_train))")
            Call addc("#print('MiniBatchKMeansModel Test Score is : ' , MiniBatchKMeansModel.score(X_test))")
            Call addc("#print('MiniBatchKMeansModel centers are : ' , MiniBatchKMeansModel.cluster_centers_)")
            Call addc("#print('MiniBatchKMeansModel labels are : ' , MiniBatchKMeansModel.labels_)")
            Call addc("#print('----------------------------------------------------')")
        End If
        Call addc("")
        Call addc("#Calculating Prediction")
        ' Test rows are assigned to the nearest of the five centres learned from the mini-batches.
        Call addc("y_pred = MiniBatchKMeansModel.predict(X_test)")
        If okdetails Then Call addc("#print('Predicted Value for MiniBatchKMeansModel is : ' , y_pred[:10])")

    End Sub

    ' metrics ============================================================

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click

        ' All metric snippets expect y_test and a y_pred produced by an earlier model snippet in
        ' the same script.
        Call addl("from sklearn.metrics import mean_absolute_error ")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Mean Absolute Error")
        ' uniform_average averages the error across output columns. For example, absolute errors 1
        ' and 3 on one output give MAEValue 2.
        Call addc("MAEValue = mean_absolute_error(y_test, y_pred, multioutput='uniform_average') # it can be raw_values")
        If okdetails Then Call addc("#print('Mean Absolute Error Value is : ', MAEValue)")

    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click

        Call addl("from sklearn.metrics import mean_squared_error ")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Mean Squared Error")
        ' Errors are squared before averaging, so errors 1 and 3 give (1 + 9) / 2 = 5, which
        ' weights large misses more than MAE does.
        Call addc("MSEValue = mean_squared_error(y_test, y_pred, multioutput='uniform_average') # it can be raw_values")
        If okdetails Then Call addc("#print('Mean Squared Error Value is : ', MSEValue)")

    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click

        Call addl("from sklearn.metrics import median_absolute_error")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Median Absolute Error")
        ' The median ignores outliers: absolute errors 1, 2 and 10 give 2.
        Call addc("MdSEValue = median_absolute_error(y_test, y_pred)")
        If okdetails Then Call addc("#print('Median Absolute Error Value is : ', MdSEValue )")

    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click

        Call addl("from sklearn.metrics import confusion_matrix")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Confusion Matrix")
        ' Rows are true classes and columns are predicted classes, in sorted label order. The
        ' diagonal holds correct predictions.
        Call addc("CM = confusion_matrix(y_test, y_pred)")
        If okdetails Then
            Call addc("#print('Confusion Matrix is : \n', CM)")
            ' seaborn and pyplot are imported only in detail mode, because only the heatmap below
            ' needs them.
            Call addl("import seaborn as sns")
            Call addl("import matplotlib.pyplot as plt")
            Call addc("")
            Call addc("# drawing confusion matrix")
            ' Each cell of CM becomes a coloured square, so larger counts stand out on the
            ' diagonal or in confusion cells.
            Call addc("sns.heatmap(CM, center = True,cmap='Blues_r')")
            Call addc("plt.show()")
        End If

    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click

        Call addl("from sklearn.metrics import accuracy_score")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Accuracy Score  : ((TP + TN) / float(TP + TN + FP + FN))")
        ' normalize=False returns the number of correct predictions, not the fraction. For
        ' example, 8 right out of 10 gives 8, not 0.8.
        Call addc("AccScore = accuracy_score(y_test, y_pred, normalize=False)")
        If okdetails Then Call addc("#print('Accuracy Score is : ', AccScore)")

    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click

        Call addl("from sklearn.metrics import f1_score")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating F1 Score  : 2 * (precision * recall) / (precision + recall)")
        ' Shown only in detail mode. It lists the default average='binary', which the generated
        ' call below overrides.
        If okdetails Then Call addc("# f1_score(y_true, y_pred, labels=None, pos_label=1, average=’binary’, sample_weight=None)")
        Call addc("")
        ' micro pools true positives, false positives and false negatives over all classes. For
        ' single-label multiclass data this makes F1 equal to accuracy.
        Call addc("F1Score = f1_score(y_test, y_pred, average='micro') #it can be : binary,macro,weighted,samples")
        If okdetails Then Call addc("#print('F1 Score is : ', F1Score)")

    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click

        Call addl("from sklearn.metrics import recall_score")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Recall Score : (Sensitivity) (TP / float(TP + FN))   1 / 1+2  ")
        If okdetails Then Call addc("# recall_score(y_true, y_pred, labels=None, pos_label=1, average=’binary’, sample_weight=None)")
        Call addc("")
        ' With micro averaging, recall is total TP divided by total TP + FN across all classes.
        Call addc("RecallScore = recall_score(y_test, y_pred, average='micro') #it can be : binary,macro,weighted,samples")
        If okdetails Then Call addc("#print('Recall Score is : ', RecallScore)")

    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click

        Call addl("from sklearn.metrics import precision_score")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Precision Score : (Specificity) #(TP / float(TP + FP))  ")
        If okdetails Then Call addc("# precision_score(y_true, y_pred, labels=None, pos_label=1, average=’binary’,sample_weight=None)")
        Call addc("")
        ' With micro averaging, precision is total TP divided by total TP + FP across all classes.
        Call addc("PrecisionScore = precision_score(y_test, y_pred, average='micro') #it can be : binary,macro,weighted,samples")
        If okdetails Then Call addc("#print('Precision Score is : ', PrecisionScore)")

    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click

        Call addl("from sklearn.metrics import precision_recall_fscore_support")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Precision recall Score :  ")
        If okdetails Then
            Call addc("#metrics.precision_recall_fscore_support(y_true, y_pred, beta=1.0, labels=None, pos_label=1, average=")
            Call addc("#                                        None, warn_for = ('precision’,’recall’, ’f-score’), sample_weight=None)")
        End If
        Call addc("")
        ' Returns a tuple of precision, recall, F-score and support. With average set, the support
        ' element is None.
        Call addc("PrecisionRecallScore = precision_recall_fscore_support(y_test, y_pred, average='micro') #it can be : binary,macro,weighted,samples")
        If okdetails Then Call addc("#print('Precision Recall Score is : ', PrecisionRecallScore)")

    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click

        Call addl("from sklearn.metrics import precision_recall_curve")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Precision recall Curve :  ")
        If okdetails Then Call addc("# precision_recall_curve(y_true, probas_pred, pos_label=None, sample_weight=None)")
        Call addc("")
        ' The function is meant for scores or probabilities. Fed hard labels from y_pred, the
        ' curve has only as many thresholds as there are distinct predicted values.
        Call addc("PrecisionValue, RecallValue, ThresholdsValue = precision_recall_curve(y_test,y_pred)")
        If okdetails Then
            Call addc("#print('Precision Value is : ', PrecisionValue)")
            Call addc("#print('Recall Value is : ', RecallValue)")
            Call addc("#print('Thresholds Value is : ', ThresholdsValue)")
        End If

    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click

        Call addl("from sklearn.metrics import classification_report")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating classification Report :  ")
        If okdetails Then Call addc("#classification_report(y_true, y_pred, labels=None, target_names=None,sample_weight=None, digits=2, output_dict=False)")
        Call addc("")
        Call addc("ClassificationReport = classification_report(y_test,y_pred)")
        If okdetails Then Call addc("#print('Classification Report is : ', ClassificationReport )")

    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click

        Call addl("from sklearn.metrics import roc_curve")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Receiver Operating Characteristic :  ")
        If okdetails Then Call addc("#roc_curve(y_true, y_score, pos_label=None, sample_weight=None,drop_intermediate=True)")
        Call addc("")
        ' Returns false positive rate, true positive rate and thresholds, one entry per point on
        ' the curve. With label predictions, this gives very few points.
        Call addc("fprValue, tprValue, thresholdsValue = roc_curve(y_test,y_pred)")
        If okdetails Then
            Call addc("#print('fpr Value  : ', fprValue)")
            Call addc("#print('tpr Value  : ', tprValue)")
            Call addc("#print('thresholds Value  : ', thresholdsValue)")
        End If

    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click

        Call addl("from sklearn.metrics import roc_curve")
        Call addl("from sklearn.metrics import auc")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Area Under the Curve :  ")
        Call addc("")
        ' The names carry a 2 suffix so this snippet does not overwrite the arrays from the
        ' roc_curve snippet if both are generated.
        Call addc("fprValue2, tprValue2, thresholdsValue2 = roc_curve(y_test,y_pred)")
        ' auc integrates the tpr-over-fpr points with the trapezoidal rule. A diagonal curve gives
        ' 0.5, and a perfect one gives 1.
        Call addc("AUCValue = auc(fprValue2, tprValue2)")
        If okdetails Then Call addc("#print('AUC Value  : ', AUCValue)")

    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click

        Call addl("from sklearn.metrics import roc_auc_score")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating ROC AUC Score:  ")
        If okdetails Then Call addc("#roc_auc_score(y_true, y_score, average=’macro’, sample_weight=None,max_fpr=None)")
        Call addc("")
        ' Computes the area directly from y_test and y_pred in one call, instead of the roc_curve
        ' and auc pair above.
        Call addc("ROCAUCScore = roc_auc_score(y_test,y_pred, average='micro') #it can be : macro,weighted,samples")
        If okdetails Then Call addc("#print('ROCAUC Score : ', ROCAUCScore)")

    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click

        Call addl("from sklearn.metrics import zero_one_loss")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Calculating Zero One Loss:  ")
        If okdetails Then Call addc("#zero_one_loss(y_true, y_pred, normalize = True, sample_weight = None)")
        Call addc("")
        ' normalize=False counts the misclassified samples. For example, 2 wrong out of 10 gives 2
        ' instead of 0.2.
        Call addc("ZeroOneLossValue = zero_one_loss(y_test,y_pred,normalize=False) ")
        If okdetails Then Call addc("#print('Zero One Loss Value : ', ZeroOneLossValue )")

    End Sub

    ' model selection =============================================================
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click

        ' The cross-validation snippets need SelectedModel to exist before they run, as the
        ' generated reminder says.
        Call addl("from sklearn.model_selection import cross_validate")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying Cross Validate :  ")
        If okdetails Then
            Call addc("'''")
            Call addc("model_selection.cross_validate(estimator, X, y=None, groups=None, scoring=None, cv=’warn’, n_jobs=None,")
            Call addc("                               verbose=0,fit_params=None, pre_dispatch=‘2*n_jobs’, return_train_score=’warn’,")
            Call addc("                               return_estimator=False,error_score=’raise-deprecating’)")
            Call addc("'''")
        End If
        Call addc("")
        Call addc("#  don't forget to define the model first !!!")
        ' cv=3 splits X and y into three folds. The result is a dict of arrays, each with three
        ' entries, using the estimator's default scorer.
        Call addc("CrossValidateValues1 = cross_validate(SelectedModel,X,y,cv=3,return_train_score = True)")
        ' Passing two scorers changes the key names to train_r2, test_r2,
        ' train_neg_mean_squared_error and test_neg_mean_squared_error, which the prints below
        ' read.
        Call addc("CrossValidateValues2 = cross_validate(SelectedModel,X,y,cv=3,scoring=('r2','neg_mean_squared_error'),return_train_score = True)")
        If okdetails Then
            Call addc("")
            Call addc("# Showing Results")
            Call addc("#print('Train Score Value : ', CrossValidateValues1['train_score'])")
            Call addc("#print('Test Score Value : ', CrossValidateValues1['test_score'])")
            Call addc("#print('Fit Time : ', CrossValidateValues1['fit_time'])")
            Call addc("#print('Score Time : ', CrossValidateValues1['score_time'])")
            ' The MSE is negated so that higher is better for every scorer. A printed -4.0 means
            ' an MSE of 4.
            Call addc("#print('Train MSE Value : ', CrossValidateValues2['train_neg_mean_squared_error'])")
            Call addc("#print('Test MSE Value : ', CrossValidateValues2['test_neg_mean_squared_error'])")
            Call addc("#print('Train R2 Value : ', CrossValidateValues2['train_r2'])")
            Call addc("#print('Test R2 Value : ', CrossValidateValues2['test_r2'])")
        End If

    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click

        Call addl("from sklearn.model_selection import cross_val_predict")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying Cross Validate Predict :  ")
        If okdetails Then
            Call addc("'''")
            Call addc("model_selection.cross_val_predict(estimator, X, y=None, groups=None,cv=’warn’, n_jobs=None,verbose=0,")
            Call addc("                                  fit_params=None, pre_dispatch=‘2*n_jobs’,method=’predict’)")
            Call addc("'''")
        End If
        Call addc("")
        Call addc("#  don't forget to define the model first !!!")
        ' Each row's prediction comes from the fold model that did not see that row. The train and
        ' test sets are cross-validated independently.
        Call addc("CrossValidatePredictionTrain = cross_val_predict(SelectedModel, X_train, y_train, cv=3)")
        Call addc("CrossValidatePredictionTest = cross_val_predict(SelectedModel, X_test, y_test, cv=3)")
        If okdetails Then
            Call addc("")
            Call addc("# Showing Results")
            Call addc("#print('Cross Validate Prediction for Training Set: \n', CrossValidatePredictionTrain[:10])")
            Call addc("#print('Cross Validate Prediction for Testing Set: \n', CrossValidatePredictionTest[:10])")
        End If

    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click

        Call addl("from sklearn.model_selection import cross_val_score")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying Cross Validate Score :  ")
        If okdetails Then
            Call addc("'''")
            Call addc("model_selection.cross_val_score(estimator,X,y=None,groups=None,scoring=None,cv=’warn’,n_jobs=None,verbose=0,")
            Call addc("                                fit_params=None,pre_dispatch=‘2*n_jobs’,error_score=’raise-deprecating’)")
            Call addc("'''")
        End If
        Call addc("")
        Call addc("#  don't forget to define the model first !!!")
        ' Each call returns an array of three scores, one per fold, using the estimator's default
        ' scoring.
        Call addc("CrossValidateScoreTrain = cross_val_score(SelectedModel, X_train, y_train, cv=3)")
        Call addc("CrossValidateScoreTest = cross_val_score(SelectedModel, X_test, y_test, cv=3)")
        If okdetails Then
            Call addc("")
            Call addc("# Showing Results")
            Call addc("#print('Cross Validate Score for Training Set: \n', CrossValidateScoreTrain)")
            Call addc("#print('Cross Validate Score for Testing Set: \n', CrossValidateScoreTest)")
        End If

    End Sub

    ' Tuning the hyper-parameters -----------------------------------------------

    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.Click

        Call addl("from sklearn.model_selection import GridSearchCV")
        ' pandas is needed only to turn cv_results_ into the table on the results line below.
        Call addl("import pandas as pd")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying Grid Searching :  ")
        If okdetails Then
            Call addc("'''")
            Call addc("model_selection.GridSearchCV(estimator, param_grid, scoring=None,fit_params=None, n_jobs=None, iid=’warn’,")
            Call addc("                             refit=True, cv=’warn’, verbose=0,pre_dispatch=‘2*n_jobs’, error_score=")
            Call addc("                             ’raisedeprecating’,return_train_score=’warn’)")
            Call addc("")
            Call addc("'''")

        End If
        Call addc("")
        Call addc("#=======================================================================")
        Call addc("#Example : ")
        Call addc("#from sklearn.svm import SVR")
        ' The example lines are commented out. SelectedModel and SelectedParameters must be
        ' defined by the user before GridSearchModel runs.
        Call addc("#SelectedModel = SVR(epsilon=0.1,gamma='auto')")
        Call addc("#SelectedParameters = {'kernel':('linear', 'rbf'), 'C':[1,2,3,4,5]}")
        Call addc("#=======================================================================")
        ' Every combination is tried. With the example grid, that is 2 kernels times 5 C values =
        ' 10 candidates, times cv=2 folds = 20 fits, plus one refit on the best.
        Call addc("GridSearchModel = GridSearchCV(SelectedModel,SelectedParameters, cv = 2,return_train_score=True)")
        Call addc("GridSearchModel.fit(X_train, y_train)")
        ' This expression's value is not assigned or printed, so it shows the keys only in an
        ' interactive session.
        Call addc("sorted(GridSearchModel.cv_results_.keys())")
        ' The listed columns are picked from cv_results_, so their names must match the keys
        ' scikit-learn produces.
        Call addc("GridSearchResults = pd.DataFrame(GridSearchModel.cv_results_)[['mean_test_score', 'std_test_score', 'params' , 'rank_test_score' , 'mean_fit_time']]")
        If okdetails Then
            Call addc("")
            Call addc("# Showing Results")
            Call addc("#print('All Results are :\n', GridSearchResults )")
            Call addc("#print('Best Score is :', GridSearchModel.best_score_)")
            Call addc("#print('Best Parameters are :', GridSearchModel.best_params_)")
            Call addc("#print('Best Estimator is :', GridSearchModel.best_estimator_)")
        End If

    End Sub

    Private Sub Button62_Click(sender As Object, e As EventArgs) Handles Button62.Click

        Call addl("from sklearn.model_selection import RandomizedSearchCV")
        Call addl("import pandas as pd")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying Randomized Grid Searching :  ")
        If okdetails Then
            Call addc("'''")
            Call addc("model_selection.RandomizedSearchCV(estimator, param_distributions,n_iter=10, scoring=None,fit_params=None,n_jobs=")
            Call addc("                                   None,iid=’warn’, refit=True, cv=’warn’, verbose=0, pre_dispatch=‘2*n_jobs’,")
            Call addc("                                   random_state=None,error_score=’raise-deprecating’, return_train_score=’warn’)")
            Call addc("")
            Call addc("'''")
        End If
        Call addc("")
        Call addc("#=======================================================================")
        Call addc("#Example : ")
        Call addc("#from sklearn.svm import SVR")
        Call addc("#SelectedModel = SVR(epsilon=0.1,gamma='auto')")
        Call addc("#SelectedParameters = {'kernel':('linear', 'rbf'), 'C':[1,2,3,4,5]}")
        Call addc("#=======================================================================")
        ' n_iter defaults to 10 sampled settings. With the example's list-only grid of exactly 10
        ' combinations, every one is tried.
        Call addc("RandomizedSearchModel = RandomizedSearchCV(SelectedModel,SelectedParameters, cv = 2,return_train_score=True)")
        Call addc("RandomizedSearchModel.fit(X_train, y_train)")
        Call addc("sorted(RandomizedSearchModel.cv_results_.keys())")
        ' The table columns match the grid search's, so the two results can be compared side by
        ' side.
        Call addc("RandomizedSearchResults = pd.DataFrame(RandomizedSearchModel.cv_results_)[['mean_test_score', 'std_test_score', 'params' , 'rank_test_score' , 'mean_fit_time']]")
        If okdetails Then
            Call addc("")
            Call addc("# Showing Results")
            Call addc("#print('All Results are :\n', RandomizedSearchResults )")
            Call addc("#print('Best Score is :', RandomizedSearchModel.best_score_)")
            Call addc("#print('Best Parameters are :', RandomizedSearchModel.best_params_)")
            Call addc("#print('Best Estimator is :', RandomizedSearchModel.best_estimator_)")
        End If

    End Sub

    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.Click

        ' The steps list in the example is commented out, so the user must define steps before
        ' PipelineModel is built.
        Call addl("from sklearn.pipeline import Pipeline")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Applying Pipeline :  ")
        Call addc("")
        Call addc("#=======================================================================")
        Call addc("#Example : ")
        Call addc("")
        Call addc("#from sklearn.linear_model import LinearRegression")
        Call addc("#from sklearn.preprocessing import PolynomialFeatures")
        Call addc("#from sklearn.preprocessing import StandardScaler")
        Call addc("")
        Call addc("#steps = [")
        Call addc("#        ('scalar', StandardScaler()),")
        Call addc("#        ('poly', PolynomialFeatures(degree=2)),")
        Call addc("#        ('model', LinearRegression())")
        Call addc("#        ]")
        Call addc("#=======================================================================")
        ' Each step except the last is fitted and used to transform the data passed to the next
        ' step. The final estimator is fitted on the transformed data.
        Call addc("PipelineModel = Pipeline(steps)")
        Call addc("PipelineModel.fit(X_train, y_train)")
        If okdetails Then
            Call addc("")
            Call addc("#Calculating Details")
            ' Pipeline.score applies every transform step first and then calls the last step's
            ' score. For a regressor, that is R².
            Call addc("#print('Pipeline Model Train Score is : ' , PipelineModel.score(X_train, y_train))")
            Call addc("#print('Pipeline Model Test Score is : ' , PipelineModel.score(X_test, y_test))")
            Call addc("#print('----------------------------------------------------')")
        End If
        Call addc("")
        Call addc("#Calculating Prediction")
        ' predict pushes X_test through the fitted scaler and polynomial steps before the model
        ' predicts.
        Call addc("y_pred = PipelineModel.predict(X_test)")
        ' predict_proba only works when the last pipeline step supports it. The example ends in
        ' LinearRegression, which does not, so the line is left commented for a classifier.
        Call addc("#y_pred_proba = PipelineModel.predict_proba(X_test)")
        If okdetails Then
            Call addc("#print('Predicted Value for Pipeline Model is : ' , y_pred[:10])")
            Call addc("#print('Predicted Probabilities Values for Pipeline Model is : ' , y_pred_proba[:10])")
        End If

    End Sub

    ' Graphing Section ==============================================================================

    ' plot graph
    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.Click

        ' Val reads leading digits and returns 0 for empty or non-numeric text. That case, and any
        ' value below 1, stops the handler before anything is emitted.
        If Val(itemstxt.Text) < 1 Then
            MsgBox("Enter a right value for items number . . ")
            itemstxt.Focus()
            Exit Sub
        End If

        Call addl("import matplotlib.pyplot as plt")

        ' The header is written once, before the loop, so every series is drawn on the same
        ' figure.
        Call figuresize()

        ' The upper bound is read once. For example, itemstxt "3" emits three blocks for columns
        ' 0, 1 and 2, coloured cols(1), cols(2) and cols(3).
        For i = 1 To Val(itemstxt.Text) Step 1
            Call addc("#----------------------------------------------------")
            Call addc("#Defining Data")
            ' i - 1 converts the 1-based counter to NumPy's 0-based column index, so the first
            ' series uses column 0.
            Call addc("XGraph = X_train[:," & (i - 1) & "]")
            Call addc("yGraph = y_train")
            Call addc("")
            Call addc("#----------------------------------------------------")
            Call addc("# Drawing plot graph No " & i & " . .  :   ")
            ' This string ends with an open argument list that the next addc line closes, so the
            ' two calls must stay together and in order.
            Call addc("plt.plot(XGraph,yGraph,linewidth=1,color= '" & cols(i) & "', # can be : b ,g ,y ,c ,m ,k ,w ")
            Call addc("         alpha=1,linestyle = 'solid') # can be  : dotted, dashed , dashdot")
        Next i

        Call addc("")
        ' Written after the loop so any legend call made through legendtxt sees all plotted
        ' series.
        Call addc(legendtxt)
        Call addc(limittxt)
        Call addc("")
        ' plt.show() closes out the figure, so any style line must be emitted earlier in the
        ' script to affect it.
        Call addc("plt.show()")

    End Sub

    ' style of plot

    Private Sub stylecom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles stylecom.SelectedIndexChanged

        ' Empty text leaves addstylecmd in whatever state it was already in.
        If stylecom.Text = "" Then Exit Sub

        ' Nothing in this file disables the button again once it has been enabled.
        addstylecmd.Enabled = True

    End Sub

    Private Sub addstylecmd_Click(sender As Object, e As EventArgs) Handles addstylecmd.Click

        ' This check is repeated here because the button stays enabled even if the combo text is
        ' later cleared.
        If stylecom.Text = "" Then Exit Sub

        ' The style snippet may run before any graph snippet, so it needs its own pyplot import.
        Call addl("import matplotlib.pyplot as plt")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("# Adjusting Style . .  :  ")

        ' Trim removes stray spaces around the name. plt.style.use affects only figures created
        ' after it, so the user must place this before the graph snippets.
        Call addc("plt.style.use('" & Trim(stylecom.Text) & "')")

    End Sub

    ' size 

    Sub figuresize()

        ' figuresize writes a shared figure header for the line, scatter, bar and histogram
        ' snippets: a 7 by 4 inch figure plus a default title and axis labels. The pie snippet
        ' writes its own size line instead.
        Call addc("")
        ' Every caller emits its graph lines after this, so the plot commands draw into this 7 by
        ' 4 figure with its title and labels.
        Call addc("#----------------------------------------------------")
        Call addc("# Adjusting Figure Size . .  :  ")
        Call addc("plt.figure(figsize = (7, 4))")
        Call addc("plt.title('Graph')")
        Call addc("plt.xlabel('X Data')")
        Call addc("plt.ylabel('y Data')")

    End Sub

    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click

        ' Uses the same validation as the line graph, so an empty or non-numeric count emits
        ' nothing.
        If Val(itemstxt.Text) < 1 Then
            MsgBox("Enter a right value for items number . . ")
            itemstxt.Focus()
            Exit Sub
        End If

        Call addl("import matplotlib.pyplot as plt")

        Call figuresize()

        For i = 1 To Val(itemstxt.Text) Step 1
            Call addc("#----------------------------------------------------")
            Call addc("#Defining Data")
            ' Uses the same column mapping as the line graph: series i plots column i - 1 of
            ' X_train against y_train.
            Call addc("XGraph = X_train[:," & (i - 1) & "]")
            Call addc("yGraph = y_train")
            Call addc("")
            Call addc("#----------------------------------------------------")
            Call addc("# Drawing scatter graph No " & i & " . .  :  ")
            ' s=30 sets the marker area in points squared. alpha=1 makes the markers fully opaque.
            Call addc("plt.scatter(XGraph,yGraph,s=30,alpha=1,color= '" & cols(i) & "') # can be : b ,g ,y ,c ,m ,k ,w ")
        Next i

        Call addc("")
        Call addc(legendtxt)
        Call addc(limittxt)
        Call addc("")
        Call addc("plt.show()")

    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click

        Call addl("import matplotlib.pyplot as plt")

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("# Adjusting Figure Size . .  :  ")
        ' Sets only the size, because the x and y labels from figuresize have no meaning on a pie
        ' chart.
        Call addc("plt.figure(figsize = (7, 4))")

        Call addc("")
        Call addc("#=======================================================================")
        Call addc("#Example : ")
        Call addc("")
        ' The example values are commented out. SelectedData, SelectedLabels and ExplodeData must
        ' exist before plt.pie runs.
        Call addc("#SelectedData = [15,30,45,10]")
        Call addc("#SelectedLabels = ('Egypt','Syria','Tunise','Morroco')")
        Call addc("#ExplodeData = [0.1,0.1,0.1,0.1]")
        Call addc("#=======================================================================")
        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("# Drawing Pie Chart ")
        ' explode offsets each wedge by a fraction of the radius. autopct prints each share with
        ' one decimal, and pctdistance 1.1 places those numbers just outside the pie.
        Call addc("plt.pie(SelectedData,labels=SelectedLabels,explode =ExplodeData,startangle=0,")
        Call addc("        labeldistance=1.3,autopct ='%1.1f%%',pctdistance =1.1)")
        Call addc("")
        ' Equal axis scaling keeps the pie circular instead of stretched to the 7 by 4 figure.
        Call addc("plt.axis('equal')")
        Call addc("plt.title('Pie Chart')")

        Call addc("plt.show()")

    End Sub

    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.Click

        Call addl("import matplotlib.pyplot as plt")

        Call figuresize()

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Defining Data")
        ' Only the first feature column is used. Its values become the bar positions on the x
        ' axis.
        Call addc("XGraph = X_train[:,0]")
        Call addc("yGraph = y_train")
        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("# Drawing bar graph ")
        ' Bars centred on the XGraph values have width 0.5 in data units. Heights are the matching
        ' y_train values.
        Call addc("plt.bar(XGraph,yGraph,width=0.5,color='r',alpha=0.5)")
        Call addc("")
        Call addc("plt.show()")

    End Sub

    Private Sub Button69_Click(sender As Object, e As EventArgs) Handles Button69.Click

        Call addl("import matplotlib.pyplot as plt")

        Call figuresize()

        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("#Defining Data")
        ' A histogram needs only one variable, so no y data is defined.
        Call addc("SelectedData = X_train[:,0]")
        Call addc("")
        Call addc("#----------------------------------------------------")
        Call addc("# Drawing Hist graph ")
        ' The first column is split into 60 equal-width bins. density=False makes the heights raw
        ' counts instead of a normalised density.
        Call addc("plt.hist(SelectedData, bins=60, density=False, alpha=1, color ='r', histtype='stepfilled' )#it can be bar ,step")
        Call addc("")
        Call addc("plt.show()")

    End Sub

End Class
